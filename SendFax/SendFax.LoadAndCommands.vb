Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports DB = DAO.DBEngine
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class SendFax
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Checks the fax environment at startup, then fills the dialog's lists and defaults and stacks
	''' the option pages. The OK button gathers the four recipient slots, the document names and the
	''' options and passes them to the fax control, which builds a send-instruction file. The
	''' recipient slots s_SendData0 to s_SendData3 are shared with the recipient-switch code. The
	''' current slot number s_strCurSENDNUM and the dialog settings in s_ofnOPENFILE are shared the
	''' same way. Load must run before any browse button, because it fills the fixed parts of
	''' s_ofnOPENFILE. DefInstance keeps one form instance and creates it on first use.
	''' </summary>
	Public Shared Property DefInstance() As SendFax
		Get
			' A disposed form is also replaced, so reading DefInstance after the form was closed
			' gives a new instance, not the closed one. The flag is True only while the
			' constructor runs.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New SendFax()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As SendFax)
			' Setting Nothing makes the next Get create a new form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub SendFax_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' The first two checks end the whole program through End after closing the form. The
		' service-status check only warns, and the form still opens.
		If SFCSEnv1.CheckInstall() Then
			MsgBox("STARFAX がインストールされていない、" & Chr(13) & Chr(10) & "もしくは STARFAX 環境設定プログラム でフォルダ環境が設定されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, s_cstTITLE)
			Me.Close()
			End
		End If
		
		Dim OwnerHandle As Object
		Dim SubType As Object
		If SFCSEnv1.CheckSubFolder(SubType) Then
			MsgBox("送信命令フォルダが存在しません。" & vbCrLf & "STARFAX を１度起動することにより、" & Chr(13) & Chr(10) & "送信命令フォルダが作成されます。", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, s_cstTITLE)
			Me.Close()
			End
		End If
		
		
		If SFCSEnv1.CheckServiceStatus() = 0 Then
			MsgBox("STARFAX が動作していないので、" & Chr(13) & Chr(10) & "送信命令ファイルを作成しても、実際に送信動作は行われません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
		End If
		
		
		' The 256-character buffers match nMaxFile and nMaxFileTitle. The browse buttons
		' reallocate lpstrFile at 256 characters but never change nMaxFile, so both numbers must
		' stay equal.
		s_ofnOPENFILE.flags = OFN_HIDEREADONLY Or OFN_PATHMUSTEXIST
		s_ofnOPENFILE.lStructSize = Len(s_ofnOPENFILE)
		s_ofnOPENFILE.hwndOwner = OwnerHandle
		s_ofnOPENFILE.lpstrFileTitle = New String(Chr(0), 256)
		s_ofnOPENFILE.nMaxFileTitle = 256
		s_ofnOPENFILE.lpstrFile = New String(Chr(0), 256)
		s_ofnOPENFILE.nMaxFile = 256
		s_ofnOPENFILE.lpstrInitialDir = VB6.GetPath
		s_ofnOPENFILE.nFilterIndex = 1%
		
		' If this changes the text, TextChanged switches to recipient 1 while s_strCurSENDNUM is
		' still unset, so nothing is saved and slot 1 is shown. The next line then makes later
		' switches save into slot 1.
		TextSENDNUM.Text = CStr(1%)
		s_strCurSENDNUM = CStr(1%)
		
		With ComboTITLE
			.Items.Add("様")
			.Items.Add("殿")
			.Items.Add("御中")
			.Items.Add("さん")
			.Items.Add("君")
			.Items.Add("くん")
			.Items.Add("ちゃん")
			
		End With
		' Index 0 is the same title that the recipient switch shows for an empty slot.
		ComboTITLE.SelectedIndex = 0
		
		' The index order here must match the Select Case in CommandOK_Click, which turns the
		' index back into a name. Index 0 sends an empty name.
		VB6.SetItemString(ComboC_FONTNAME, 0, "指定しない")
		VB6.SetItemString(ComboC_FONTNAME, 1, "ＭＳ ゴシック")
		VB6.SetItemString(ComboC_FONTNAME, 2, "ＭＳ 明朝")
		VB6.SetItemString(ComboC_FONTNAME, 3, "ＭＳ Ｐゴシック")
		VB6.SetItemString(ComboC_FONTNAME, 4, "ＭＳ Ｐ明朝")
		
		ComboC_FONTNAME.SelectedIndex = 0
		
		' Index 0 sends size 0, and index 5 sends 12.
		VB6.SetItemString(ComboC_FONTSIZE, 0, "指定しない")
		VB6.SetItemString(ComboC_FONTSIZE, 1, "8")
		VB6.SetItemString(ComboC_FONTSIZE, 2, "9")
		VB6.SetItemString(ComboC_FONTSIZE, 3, "10")
		VB6.SetItemString(ComboC_FONTSIZE, 4, "11")
		VB6.SetItemString(ComboC_FONTSIZE, 5, "12")
		VB6.SetItemString(ComboC_FONTSIZE, 6, "14")
		VB6.SetItemString(ComboC_FONTSIZE, 7, "16")
		VB6.SetItemString(ComboC_FONTSIZE, 8, "18")
		VB6.SetItemString(ComboC_FONTSIZE, 9, "20")
		VB6.SetItemString(ComboC_FONTSIZE, 10, "22")
		VB6.SetItemString(ComboC_FONTSIZE, 11, "24")
		VB6.SetItemString(ComboC_FONTSIZE, 12, "26")
		VB6.SetItemString(ComboC_FONTSIZE, 13, "28")
		VB6.SetItemString(ComboC_FONTSIZE, 14, "36")
		VB6.SetItemString(ComboC_FONTSIZE, 15, "48")
		VB6.SetItemString(ComboC_FONTSIZE, 16, "72")
		
		ComboC_FONTSIZE.SelectedIndex = 0
		
		' CommandOK_Click joins the index with the text of ComboUSERINFO. For example, index 2
		' with "%n %t" gives "2,%n %t".
		VB6.SetItemString(ComboUSERPOS, 0, "記録しない")
		VB6.SetItemString(ComboUSERPOS, 1, "原稿の内側に記録")
		VB6.SetItemString(ComboUSERPOS, 2, "原稿の外側に記録")
		ComboUSERPOS.SelectedIndex = 0
		
		VB6.SetItemString(ComboUSERINFO, 0, "%n %s %t")
		VB6.SetItemString(ComboUSERINFO, 1, "%s %t")
		VB6.SetItemString(ComboUSERINFO, 2, "%n %t")
		ComboUSERINFO.SelectedIndex = 0
		
		' The selected index is sent as the line value unchanged, so 0 means no line and 1 to 32
		' name a line.
		VB6.SetItemString(ComboO_LINE, 0, "指定無し")
		VB6.SetItemString(ComboO_LINE, 1, "回線１")
		VB6.SetItemString(ComboO_LINE, 2, "回線２")
		VB6.SetItemString(ComboO_LINE, 3, "回線３")
		VB6.SetItemString(ComboO_LINE, 4, "回線４")
		VB6.SetItemString(ComboO_LINE, 5, "回線５")
		VB6.SetItemString(ComboO_LINE, 6, "回線６")
		VB6.SetItemString(ComboO_LINE, 7, "回線７")
		VB6.SetItemString(ComboO_LINE, 8, "回線８")
		VB6.SetItemString(ComboO_LINE, 9, "回線９")
		VB6.SetItemString(ComboO_LINE, 10, "回線10")
		VB6.SetItemString(ComboO_LINE, 11, "回線11")
		VB6.SetItemString(ComboO_LINE, 12, "回線12")
		VB6.SetItemString(ComboO_LINE, 13, "回線13")
		VB6.SetItemString(ComboO_LINE, 14, "回線14")
		VB6.SetItemString(ComboO_LINE, 15, "回線15")
		VB6.SetItemString(ComboO_LINE, 16, "回線16")
		VB6.SetItemString(ComboO_LINE, 17, "回線17")
		VB6.SetItemString(ComboO_LINE, 18, "回線18")
		VB6.SetItemString(ComboO_LINE, 19, "回線19")
		VB6.SetItemString(ComboO_LINE, 20, "回線20")
		VB6.SetItemString(ComboO_LINE, 21, "回線21")
		VB6.SetItemString(ComboO_LINE, 22, "回線22")
		VB6.SetItemString(ComboO_LINE, 23, "回線23")
		VB6.SetItemString(ComboO_LINE, 24, "回線24")
		VB6.SetItemString(ComboO_LINE, 25, "回線25")
		VB6.SetItemString(ComboO_LINE, 26, "回線26")
		VB6.SetItemString(ComboO_LINE, 27, "回線27")
		VB6.SetItemString(ComboO_LINE, 28, "回線28")
		VB6.SetItemString(ComboO_LINE, 29, "回線29")
		VB6.SetItemString(ComboO_LINE, 30, "回線30")
		VB6.SetItemString(ComboO_LINE, 31, "回線31")
		VB6.SetItemString(ComboO_LINE, 32, "回線32")
		
		ComboO_LINE.SelectedIndex = 0
		
		' CommandOK_Click sends the selected index itself for 1 to 16 and 0 for the first entry.
		VB6.SetItemString(ComboO_PRI, 0, "指定無し")
		VB6.SetItemString(ComboO_PRI, 1, "０")
		VB6.SetItemString(ComboO_PRI, 2, "１")
		VB6.SetItemString(ComboO_PRI, 3, "２")
		VB6.SetItemString(ComboO_PRI, 4, "３")
		VB6.SetItemString(ComboO_PRI, 5, "４")
		VB6.SetItemString(ComboO_PRI, 6, "５")
		VB6.SetItemString(ComboO_PRI, 7, "６")
		VB6.SetItemString(ComboO_PRI, 8, "７")
		VB6.SetItemString(ComboO_PRI, 9, "８")
		VB6.SetItemString(ComboO_PRI, 10, "９")
		VB6.SetItemString(ComboO_PRI, 11, "10")
		VB6.SetItemString(ComboO_PRI, 12, "11")
		VB6.SetItemString(ComboO_PRI, 13, "12")
		VB6.SetItemString(ComboO_PRI, 14, "13")
		VB6.SetItemString(ComboO_PRI, 15, "14")
		VB6.SetItemString(ComboO_PRI, 16, "15")
		
		ComboO_PRI.SelectedIndex = 0
		
		CheckO_CHOICETIME.CheckState = System.Windows.Forms.CheckState.Unchecked
		' Setting Unchecked raises no event if the box is already unchecked. The direct call makes
		' sure the date and time controls start disabled.
		Call CheckO_CHOICETIME_CheckStateChanged(CheckO_CHOICETIME, New System.EventArgs())
		
		' Each assignment raises that box's TextChanged, which checks the range and moves its
		' scroll bar. Leading zeros such as "05" are kept, because the value is in range.
		TextO_C_SETYEAR.Text = VB6.Format(Now, "yyyy")
		TextO_C_SETMONTH.Text = VB6.Format(Now, "mm")
		TextO_C_SETDAY.Text = VB6.Format(Now, "dd")
		TextO_C_SETHOUR.Text = VB6.Format(Now, "hh")
		TextO_C_SETMINUTE.Text = VB6.Format(Now, "nn")
		
		' Checking this raises its CheckedChanged, which also brings FrameSEND forward.
		OptionSEND.Checked = True
		
		' All five frames get the same position, so they lie on top of each other and the option
		' buttons pick the one in front. At 15 twips per pixel, 120 and 2280 twips become 8 and
		' 152 pixels.
		FrameSEND.Top = VB6.TwipsToPixelsY(120)
		FrameSEND.Left = VB6.TwipsToPixelsX(2280)
		FrameSEND.BringToFront()
		
		FrameDOC.Top = VB6.TwipsToPixelsY(120)
		FrameDOC.Left = VB6.TwipsToPixelsX(2280)
		FrameCOVER.Top = VB6.TwipsToPixelsY(120)
		FrameCOVER.Left = VB6.TwipsToPixelsX(2280)
		
		FrameUSER.Top = VB6.TwipsToPixelsY(120)
		FrameUSER.Left = VB6.TwipsToPixelsX(2280)
		FrameOTHERS.Top = VB6.TwipsToPixelsY(120)
		FrameOTHERS.Left = VB6.TwipsToPixelsX(2280)
		
	End Sub
	
	Private Sub CommandOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOK.Click
		Dim err As Integer
		
		Dim SendDataN As SendFaxListData
		SendDataN.strFax = TextFAX.Text
		SendDataN.strCompany = TextCOMPANY.Text
		SendDataN.strDivision = TextDIVISION.Text
		SendDataN.strPosition = TextPOSITION.Text
		SendDataN.strName = TextNAME.Text
		SendDataN.strTitle = ComboTITLE.Text
		SendDataN.strTelephone = TextTELEPHONE.Text
		SendDataN.strZipCode = TextZIPCODE.Text
		SendDataN.strAddress1 = TextADDRESS1.Text
		SendDataN.strAddress2 = TextADDRESS2.Text
		SendDataN.strFCode = TextFCODE.Text
		
		' The boxes are written to a slot only when the recipient changes, so the recipient on
		' screen is saved here first. The string is converted to a number for comparison, so "1"
		' matches Case 1.
		Select Case s_strCurSENDNUM
			Case 1
				s_SendData0 = SendDataN
			Case 2
				s_SendData1 = SendDataN
			Case 3
				s_SendData2 = SendDataN
			Case 4
				s_SendData3 = SendDataN
		End Select
		
		Dim COVERNAME As String
		Dim CFONTNAME As String
		Dim CFONTSIZE As Short
		Dim USERPOS As String
		Dim USERID As String
		Dim O_LINE As Short
		Dim O_PRI As Short
		Dim O_NOTIME As String
		
		Dim i As Object
		Dim strDOCNAME As String
		
		COVERNAME = TextCOVER.Text
		CFONTNAME = ""
		Select Case ComboC_FONTNAME.SelectedIndex
			Case 1 : CFONTNAME = "ＭＳ ゴシック"
			Case 2 : CFONTNAME = "ＭＳ 明朝"
			Case 3 : CFONTNAME = "ＭＳ Ｐゴシック"
			Case 4 : CFONTNAME = "ＭＳ Ｐ明朝"
		End Select
		
		CFONTSIZE = 0
		Select Case ComboC_FONTSIZE.SelectedIndex
			Case 1 : CFONTSIZE = 8
			Case 2 : CFONTSIZE = 9
			Case 3 : CFONTSIZE = 10
			Case 4 : CFONTSIZE = 11
			Case 5 : CFONTSIZE = 12
			Case 6 : CFONTSIZE = 14
			Case 7 : CFONTSIZE = 16
			Case 8 : CFONTSIZE = 18
			Case 9 : CFONTSIZE = 20
			Case 10 : CFONTSIZE = 22
			Case 11 : CFONTSIZE = 24
			Case 12 : CFONTSIZE = 26
			Case 13 : CFONTSIZE = 28
			Case 14 : CFONTSIZE = 36
			Case 15 : CFONTSIZE = 48
			Case 16 : CFONTSIZE = 72
		End Select
		
		' For example, index 1 with "%s %t" gives "1,%s %t".
		USERPOS = CStr(ComboUSERPOS.SelectedIndex) & "," & ComboUSERINFO.Text
		USERID = TextUSERID.Text
		
		O_LINE = ComboO_LINE.SelectedIndex
		
		O_PRI = 0
		Select Case ComboO_PRI.SelectedIndex
			Case 1 : O_PRI = 1
			Case 2 : O_PRI = 2
			Case 3 : O_PRI = 3
			Case 4 : O_PRI = 4
			Case 5 : O_PRI = 5
			Case 6 : O_PRI = 6
			Case 7 : O_PRI = 7
			Case 8 : O_PRI = 8
			Case 9 : O_PRI = 9
			Case 10 : O_PRI = 10
			Case 11 : O_PRI = 11
			Case 12 : O_PRI = 12
			Case 13 : O_PRI = 13
			Case 14 : O_PRI = 14
			Case 15 : O_PRI = 15
			Case 16 : O_PRI = 16
		End Select
		
		O_NOTIME = ""
		' Only Checked adds a time, so Indeterminate sends an empty time even though the fields
		' are enabled. Year 1, month 2, day 3, hour 4 and minute 5 give "00010203040500".
		If CheckO_CHOICETIME.CheckState = System.Windows.Forms.CheckState.Checked Then
			O_NOTIME = VB6.Format(Val(TextO_C_SETYEAR.Text), "0000") & VB6.Format(Val(TextO_C_SETMONTH.Text), "00") & VB6.Format(Val(TextO_C_SETDAY.Text), "00") & VB6.Format(Val(TextO_C_SETHOUR.Text), "00") & VB6.Format(Val(TextO_C_SETMINUTE.Text), "00") & "00"
		End If
		
		' Clearing first means pressing OK again does not add the recipients twice.
		Call SFCSSendFax1.ResetSendInfo()
		
		For i = 1 To 4
			Select Case i
				Case 1 : SendDataN = s_SendData0
				Case 2 : SendDataN = s_SendData1
				Case 3 : SendDataN = s_SendData2
				Case 4 : SendDataN = s_SendData3
			End Select
			
			' A slot with no fax number is skipped, even if its other fields are filled.
			If Not (SendDataN.strFax = "") Then
				err = SFCSSendFax1.AddSendInfoEx(SendDataN.strFax, SendDataN.strCompany, SendDataN.strDivision, SendDataN.strPosition, SendDataN.strName, SendDataN.strTitle, SendDataN.strTelephone, SendDataN.strZipCode, SendDataN.strAddress1, SendDataN.strAddress2, SendDataN.strFCode, "", 0, 0, 0, O_LINE, O_PRI, O_NOTIME)
				
				If err <> 0 Then
					MsgBox("メモリエラーが発生しました", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, s_cstTITLE)
					' The jump skips the remaining recipients and documents and the file creation.
					' What was already added stays until the next reset.
					GoTo ErrTrap
				End If
			End If
		Next 
		
		Call SFCSSendFax1.ResetDocInfo()
		
		' ユーザが入力した原稿名のうち，なんらかの名称が設定されているものだけを有効とみなす
		' ユーザが直接入力した場合はもちろん，参照ボタンで設定された場合でも有効とみなす
		For i = 1 To 4
			Select Case i
				Case 1 : strDOCNAME = TextDOC1.Text
				Case 2 : strDOCNAME = TextDOC2.Text
				Case 3 : strDOCNAME = TextDOC3.Text
				Case 4 : strDOCNAME = TextDOC4.Text
			End Select
			If Not strDOCNAME = "" Then
				err = SFCSSendFax1.AddDocInfo(strDOCNAME)
				If err <> 0 Then
					MsgBox("メモリエラーが発生しました", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, s_cstTITLE)
					GoTo ErrTrap
				End If
			End If
		Next i
		
		
		
		' Zero is success. A nonzero code without a matching message below is ignored without any
		' message.
		err = SFCSSendFax1.MakeSendMissionEx(COVERNAME, CFONTNAME, CFONTSIZE, USERPOS, USERID, "")
		
		If err = 0 Then
			MsgBox("送信命令ファイルを作成しました。", MsgBoxStyle.OkOnly, s_cstTITLE)
		Else
			If err = 1 Then
				MsgBox("送信命令フォルダが存在しません", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 2 Then
				MsgBox("送信命令フォルダの取得に失敗しました", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 3 Then
				MsgBox("一時フォルダの取得に失敗しました", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 4 Then
				MsgBox("一時ファイルの取得に失敗しました", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 5 Then
				MsgBox("送信命令ファイル名の作成に失敗しました", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 100 Then
				MsgBox("パラメータエラー: 送信命令ファイル作成情報が指定されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 101 Then
				MsgBox("パラメータエラー: 相手先数の指定が 0 です。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 102 Then
				MsgBox("パラメータエラー: 相手先情報が指定されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 103 Then
				MsgBox("パラメータエラー: FAX番号が指定されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 104 Then
				MsgBox("パラメータエラー: 送信原稿ファイル、送付状ファイルが、ともに指定されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
			If err = 105 Then
				MsgBox("パラメータエラー: 送信原稿ファイル名が指定されていません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s_cstTITLE)
			End If
		End If
' The jump target on an add failure, which leaves the method without creating a file.
ErrTrap: 
	End Sub
	
	''' <summary>
	''' End stops the program at once, without the usual form closing events.
	''' </summary>
	Private Sub CommandCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandCancel.Click
		End
	End Sub
	
	Private Sub Label23_Click()
		
	End Sub


End Class
