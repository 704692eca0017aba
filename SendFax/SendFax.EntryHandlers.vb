' Handles the entry controls of the fax-sending form: option buttons raise one frame above the
' others, browse buttons fill path boxes from the Win32 open-file dialog, a recipient number from
' 1 to 4 pages through four saved recipient records, and a check box turns the date and time
' inputs on and off. The five browse handlers share the field s_ofnOPENFILE, and each sets its
' buffer, title and filter before the call. Each number text box and its scroll bar keep each
' other in step: the TextChanged handler clamps the text, sets the bar's Value and calls the
' matching Change method directly. The Scroll handlers call that same Change method once a scroll
' ends. The recipient records s_SendData0 to s_SendData3 and the current number s_strCurSENDNUM
' are saved and loaded by VScrollSENDNUM_Change.
Option Strict Off
Option Explicit On
Partial Friend Class SendFax
	Inherits System.Windows.Forms.Form
	
	Private Sub OptionSEND_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionSEND.CheckedChanged
		' eventSender is declared Object, so Checked is resolved late, which compiles only because
		' Option Strict is Off. CheckedChanged also fires on the button being cleared, and this
		' test keeps that button's frame from being raised over the newly chosen one.
		If eventSender.Checked Then
			FrameSEND.BringToFront()
		End If
	End Sub
	
	Private Sub OptionDOC_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionDOC.CheckedChanged
		If eventSender.Checked Then
			FrameDOC.BringToFront()
		End If
	End Sub
	
	Private Sub OptionCOVER_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionCOVER.CheckedChanged
		If eventSender.Checked Then
			FrameCOVER.BringToFront()
		End If
	End Sub
	
	Private Sub OptionUSER_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionUSER.CheckedChanged
		If eventSender.Checked Then
			FrameUSER.BringToFront()
		End If
	End Sub
	
	Private Sub OptionOTHERS_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionOTHERS.CheckedChanged
		If eventSender.Checked Then
			FrameOTHERS.BringToFront()
		End If
	End Sub
	
	Private Sub CommandBRODOC1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBRODOC1.Click
		Dim iRet As Integer
		
		' s_ofnOPENFILE is shared by all five browse buttons. Title and filter are set per dialog,
		' and lpstrFile gets a fresh 256-character buffer each time: the marshaller hands back only
		' the chosen path, too small a buffer for a longer path next time.
		s_ofnOPENFILE.lpstrFile = New String(Chr(0), 256)
		' The four document buttons differ only in this title and in the text box that receives
		' the path.
		s_ofnOPENFILE.lpstrTitle = "原稿１"
		' The filter is pairs of description and pattern separated by Chr(0); this single pair
		' matches every file.
		s_ofnOPENFILE.lpstrFilter = "すべてのファイル(*.*)" & Chr(0) & "*.*"
		
		' A nonzero return means a file was chosen; on cancel the call returns 0 and the text box
		' keeps its old path.
		iRet = GetOpenFileName(s_ofnOPENFILE)
		If iRet > 0 Then
			TextDOC1.Text = s_ofnOPENFILE.lpstrFile
		End If
	End Sub
	
	Private Sub CommandBRODOC2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBRODOC2.Click
		Dim iRet As Integer
		
		s_ofnOPENFILE.lpstrFile = New String(Chr(0), 256)
		s_ofnOPENFILE.lpstrTitle = "原稿２"
		s_ofnOPENFILE.lpstrFilter = "すべてのファイル(*.*)" & Chr(0) & "*.*"
		
		iRet = GetOpenFileName(s_ofnOPENFILE)
		If iRet > 0 Then
			TextDOC2.Text = s_ofnOPENFILE.lpstrFile
		End If
	End Sub
	
	Private Sub CommandBRODOC3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBRODOC3.Click
		Dim iRet As Integer
		
		s_ofnOPENFILE.lpstrFile = New String(Chr(0), 256)
		s_ofnOPENFILE.lpstrTitle = "原稿３"
		s_ofnOPENFILE.lpstrFilter = "すべてのファイル(*.*)" & Chr(0) & "*.*"
		
		iRet = GetOpenFileName(s_ofnOPENFILE)
		If iRet > 0 Then
			TextDOC3.Text = s_ofnOPENFILE.lpstrFile
		End If
	End Sub
	
	Private Sub CommandBRODOC4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBRODOC4.Click
		Dim iRet As Integer
		
		s_ofnOPENFILE.lpstrFile = New String(Chr(0), 256)
		s_ofnOPENFILE.lpstrTitle = "原稿４"
		s_ofnOPENFILE.lpstrFilter = "すべてのファイル(*.*)" & Chr(0) & "*.*"
		
		iRet = GetOpenFileName(s_ofnOPENFILE)
		If iRet > 0 Then
			TextDOC4.Text = s_ofnOPENFILE.lpstrFile
		End If
	End Sub
	
	Private Sub CommandBROCOVER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandBROCOVER.Click
		Dim iRet As Integer
		
		s_ofnOPENFILE.lpstrFile = New String(Chr(0), 256)
		' Unlike the document buttons, the cover letter's filter offers only *.txt files.
		s_ofnOPENFILE.lpstrTitle = "送付状"
		' FilterプロパティにFilterにする情報を設定
		s_ofnOPENFILE.lpstrFilter = "送付状(テキスト)ファイル(*.TXT)" & Chr(0) & "*.txt"
		
		' ファイル選択ダイアログを表示する
		iRet = GetOpenFileName(s_ofnOPENFILE)
		If iRet > 0 Then
			TextCOVER.Text = s_ofnOPENFILE.lpstrFile
		End If
	End Sub
	
	Private Sub TextSENDNUM_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextSENDNUM.TextChanged
		' Only "1" to "4" pass; anything else, such as "", "0" or "7", becomes "1", and that
		' assignment raises this handler again with "1".
		Select Case TextSENDNUM.Text
			Case "1"
			Case "2"
			Case "3"
			Case "4"
			Case Else
				TextSENDNUM.Text = "1"
		End Select
		' The Select above guarantees a number from 1 to 4 here. Setting Value from code does not
		' raise the Scroll event, so the Change method is called directly.
		VScrollSENDNUM.Value = CShort(TextSENDNUM.Text)
		' A typed number switches recipients as the spin does: the boxes are saved into the current
		' slot and the typed number's recipient is shown.
		VScrollSENDNUM_Change(VScrollSENDNUM.Value)
	End Sub
	
	Private Sub VScrollSENDNUM_Change(ByVal newScrollValue As Integer)
		' A Structure is a value type, so assigning s_TempData to a slot stores an independent
		' copy of its fields.
		Dim s_TempData As SendFaxListData
		
		s_TempData.strFax = TextFAX.Text
		s_TempData.strCompany = TextCOMPANY.Text
		s_TempData.strDivision = TextDIVISION.Text
		s_TempData.strPosition = TextPOSITION.Text
		s_TempData.strName = TextNAME.Text
		s_TempData.strTitle = ComboTITLE.Text
		s_TempData.strTelephone = TextTELEPHONE.Text
		s_TempData.strZipCode = TextZIPCODE.Text
		s_TempData.strAddress1 = TextADDRESS1.Text
		s_TempData.strAddress2 = TextADDRESS2.Text
		s_TempData.strFCode = TextFCODE.Text

		' When s_strCurSENDNUM holds none of "1" to "4", the edits in the boxes are not saved into
		' any slot.
		Select Case s_strCurSENDNUM
			Case "1"
				s_SendData0 = s_TempData
			Case "2"
				s_SendData1 = s_TempData
			Case "3"
				s_SendData2 = s_TempData
			Case "4"
				s_SendData3 = s_TempData
			Case Else
		End Select

		' An Integer used as a condition is true when nonzero, so a value of 0 leaves the number
		' and the current slot unchanged.
		If newScrollValue Then
			TextSENDNUM.Text = newScrollValue
			' This must stay after the line above. Setting TextSENDNUM.Text to another number raises
			' TextChanged, which re-enters this method with the same number and saves the boxes into
			' the slot named by s_strCurSENDNUM. While that still holds the old number, the old
			' recipient is saved again; swapping the two lines would copy the old recipient into the
			' new slot. The Integer becomes the string "1" to "4" here, which matches the cases above.
			s_strCurSENDNUM = newScrollValue
		End If
		
		' When the value is not 1 to 4, s_TempData still holds the boxes just read, so the boxes
		' are rewritten with their own contents.
		Select Case newScrollValue
			Case 1
				s_TempData = s_SendData0
			Case 2
				s_TempData = s_SendData1
			Case 3
				s_TempData = s_SendData2
			Case 4
				s_TempData = s_SendData3
			Case Else
		End Select
		TextFAX.Text = s_TempData.strFax
		TextCOMPANY.Text = s_TempData.strCompany
		TextDIVISION.Text = s_TempData.strDivision
		TextPOSITION.Text = s_TempData.strPosition
		TextNAME.Text = s_TempData.strName
		' An empty title, as in a slot never filled, is shown as the default 様 so the combo box
		' never shows blank.
		If s_TempData.strTitle = "" Then
			ComboTITLE.Text = "様"
		Else
			ComboTITLE.Text = s_TempData.strTitle
		End If
		TextTELEPHONE.Text = s_TempData.strTelephone
		TextZIPCODE.Text = s_TempData.strZipCode
		TextADDRESS1.Text = s_TempData.strAddress1
		TextADDRESS2.Text = s_TempData.strAddress2
		TextFCODE.Text = s_TempData.strFCode
	End Sub
	
	Private Sub CheckO_CHOICETIME_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckO_CHOICETIME.CheckStateChanged
		' CheckState converts to Boolean under Option Strict Off: Unchecked is 0 and disables the
		' inputs, while Checked and Indeterminate are nonzero and enable them.
		TextO_C_SETYEAR.Enabled = CheckO_CHOICETIME.CheckState
		VScrollO_C_UDYEAR.Enabled = CheckO_CHOICETIME.CheckState
		LabelO_STRYEAR.Enabled = CheckO_CHOICETIME.CheckState
		TextO_C_SETMONTH.Enabled = CheckO_CHOICETIME.CheckState
		VScrollO_C_UDMONTH.Enabled = CheckO_CHOICETIME.CheckState
		LabelO_C_STRMONTH.Enabled = CheckO_CHOICETIME.CheckState
		TextO_C_SETDAY.Enabled = CheckO_CHOICETIME.CheckState
		VScrollO_C_UDDAY.Enabled = CheckO_CHOICETIME.CheckState
		TextO_C_SETHOUR.Enabled = CheckO_CHOICETIME.CheckState
		VScrollO_C_UDHOUR.Enabled = CheckO_CHOICETIME.CheckState
		LabelO_STRHOUR.Enabled = CheckO_CHOICETIME.CheckState
		TextO_C_SETMINUTE.Enabled = CheckO_CHOICETIME.CheckState
		VScrollO_C_UDMINUTE.Enabled = CheckO_CHOICETIME.CheckState
	End Sub
	
	Private Sub TextO_C_SETYEAR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextO_C_SETYEAR.TextChanged
		Select Case TextO_C_SETYEAR.Text
			' An emptied box is refilled at once, so the CShort below never sees "".
			Case ""
				TextO_C_SETYEAR.Text = "1"
			Case Else
				' Out-of-range years and text that is not a number fall back to 1, e.g. 0, 10000
				' or "x" become "1". The replacement raises this handler again with a valid value.
				If IsNumeric(TextO_C_SETYEAR.Text) AndAlso CDbl(TextO_C_SETYEAR.Text) >= 1 AndAlso CDbl(TextO_C_SETYEAR.Text) <= 9999 Then
				Else
					TextO_C_SETYEAR.Text = "1"
				End If
		End Select
		' CShort rounds a fractional entry that passed the range test. For example, "1.4" sets the
		' bar to 1 while the text keeps "1.4".
		VScrollO_C_UDYEAR.Value = CShort(TextO_C_SETYEAR.Text)
		' Passing 0 makes the Change method skip its write-back, so the typed text stays as
		' entered.
		VScrollO_C_UDYEAR_Change(0)
	End Sub
	
	Private Sub VScrollO_C_UDYEAR_Change(ByVal newScrollValue As Integer)
		' 0 is treated as no value, and it lies outside the year, month and day ranges anyway.
		If newScrollValue Then
			TextO_C_SETYEAR.Text = newScrollValue
		End If
	End Sub
	
	Private Sub TextO_C_SETMONTH_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextO_C_SETMONTH.TextChanged
		Select Case TextO_C_SETMONTH.Text
			Case ""
				TextO_C_SETMONTH.Text = "1"
			Case Else
				' Months are limited to 1 to 12, with an empty or invalid entry falling back to
				' "1" as for the year.
				If IsNumeric(TextO_C_SETMONTH.Text) AndAlso CDbl(TextO_C_SETMONTH.Text) >= 1 AndAlso CDbl(TextO_C_SETMONTH.Text) <= 12 Then
				Else
					TextO_C_SETMONTH.Text = "1"
				End If
		End Select
		VScrollO_C_UDMONTH.Value = CShort(TextO_C_SETMONTH.Text)
		VScrollO_C_UDMONTH_Change(0)
	End Sub
	
	Private Sub VScrollO_C_UDMONTH_Change(ByVal newScrollValue As Integer)
		If newScrollValue Then
			TextO_C_SETMONTH.Text = newScrollValue
		End If
	End Sub
	
	Private Sub TextO_C_SETDAY_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextO_C_SETDAY.TextChanged
		Select Case TextO_C_SETDAY.Text
			Case ""
				TextO_C_SETDAY.Text = "1"
			Case Else
				' Days are checked only against 1 to 31, whatever the month, so 31 is accepted for
				' every month.
				If IsNumeric(TextO_C_SETDAY.Text) AndAlso CDbl(TextO_C_SETDAY.Text) >= 1 AndAlso CDbl(TextO_C_SETDAY.Text) <= 31 Then
				Else
					TextO_C_SETDAY.Text = "1"
				End If
		End Select
		VScrollO_C_UDDAY.Value = CShort(TextO_C_SETDAY.Text)
		VScrollO_C_UDDAY_Change(0)
	End Sub
	
	Private Sub VScrollO_C_UDDAY_Change(ByVal newScrollValue As Integer)
		If newScrollValue Then
			TextO_C_SETDAY.Text = newScrollValue
		End If
	End Sub
	
	Private Sub TextO_C_SETHOUR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextO_C_SETHOUR.TextChanged
		Select Case TextO_C_SETHOUR.Text
			Case ""
				' Hours and minutes start at 0, so an empty or invalid entry falls back to "0",
				' not "1".
				TextO_C_SETHOUR.Text = "0"
			Case Else
				If IsNumeric(TextO_C_SETHOUR.Text) AndAlso CDbl(TextO_C_SETHOUR.Text) >= 0 AndAlso CDbl(TextO_C_SETHOUR.Text) <= 23 Then
				Else
					TextO_C_SETHOUR.Text = "0"
				End If
		End Select
		VScrollO_C_UDHOUR.Value = CShort(TextO_C_SETHOUR.Text)
		' The bar's own Value is passed here. The Change method rewrites the text only when the
		' text does not read as that number. For example, "1.4" gives Value 1, Val gives 1.4, and
		' the text becomes "1".
		VScrollO_C_UDHOUR_Change(VScrollO_C_UDHOUR.Value)
	End Sub
	
	Private Sub VScrollO_C_UDHOUR_Change(ByVal newScrollValue As Integer)
		' 0 is a valid hour, so the text is written whenever it shows another number, and a typed
		' "02" stays as it is.
		If newScrollValue <> Val(TextO_C_SETHOUR.Text) Then
			TextO_C_SETHOUR.Text = newScrollValue
		End If
	End Sub
	
	Private Sub TextO_C_SETMINUTE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextO_C_SETMINUTE.TextChanged
		Select Case TextO_C_SETMINUTE.Text
			Case ""
				TextO_C_SETMINUTE.Text = "0"
			Case Else
				' Minutes follow the same rules as hours, with the range 0 to 59.
				If IsNumeric(TextO_C_SETMINUTE.Text) AndAlso CDbl(TextO_C_SETMINUTE.Text) >= 0 AndAlso CDbl(TextO_C_SETMINUTE.Text) <= 59 Then
				Else
					TextO_C_SETMINUTE.Text = "0"
				End If
		End Select
		VScrollO_C_UDMINUTE.Value = CShort(TextO_C_SETMINUTE.Text)
		VScrollO_C_UDMINUTE_Change(VScrollO_C_UDMINUTE.Value)
	End Sub
	
	Private Sub VScrollO_C_UDMINUTE_Change(ByVal newScrollValue As Integer)
		If newScrollValue <> Val(TextO_C_SETMINUTE.Text) Then
			TextO_C_SETMINUTE.Text = newScrollValue
		End If
	End Sub
	
	Private Sub VScrollSENDNUM_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScrollSENDNUM.Scroll
		Select Case eventArgs.Type
			' Only EndScroll is acted on, so the Change method runs once with the final position
			' rather than on every step of a drag or held arrow.
			Case System.Windows.Forms.ScrollEventType.EndScroll
				' For the recipient bar this saves the boxes into the current slot and loads the
				' slot for the new position.
				VScrollSENDNUM_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub VScrollO_C_UDYEAR_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScrollO_C_UDYEAR.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				VScrollO_C_UDYEAR_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub VScrollO_C_UDMONTH_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScrollO_C_UDMONTH.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				VScrollO_C_UDMONTH_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub VScrollO_C_UDDAY_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScrollO_C_UDDAY.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				VScrollO_C_UDDAY_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub VScrollO_C_UDHOUR_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScrollO_C_UDHOUR.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				VScrollO_C_UDHOUR_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	Private Sub VScrollO_C_UDMINUTE_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScrollO_C_UDMINUTE.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.EndScroll
				VScrollO_C_UDMINUTE_Change(eventArgs.NewValue)
		End Select
	End Sub
	
	''' <summary>
	''' The fields follow the Win32 OPENFILENAME layout in order, and a Structure is laid out
	''' sequentially, so reordering, adding or removing a field would misalign the data the native
	''' dialog reads.
	''' </summary>
	Private Structure OPENFILENAME
		Public lStructSize As Integer
		Public hwndOwner As Integer
		Public hInstance As Integer
		Public lpstrFilter As String
		Public lpstrCustomFilter As String
		Public nMaxCustFilter As Integer
		Public nFilterIndex As Integer
		''' <summary>
		''' lpstrFile carries both the initial buffer passed to the dialog and the chosen path
		''' passed back.
		''' </summary>
		Public lpstrFile As String
		Public nMaxFile As Integer
		Public lpstrFileTitle As String
		Public nMaxFileTitle As Integer
		Public lpstrInitialDir As String
		Public lpstrTitle As String
		Public flags As Integer
		Public nFileOffset As Short
		Public nFileExtension As Short
		Public lpstrDefExt As String
		Public lCustData As Integer
		Public lpfnHook As Integer
		Public lpTemplateName As String
	End Structure
	
	''' <summary>
	''' Holds one recipient's entry boxes. Recipient numbers 1 to 4 map to s_SendData0 to
	''' s_SendData3, one lower than the number.
	''' </summary>
	Private Structure SendFaxListData
		Public strFax As String
		Public strCompany As String
		Public strDivision As String
		Public strPosition As String
		Public strName As String
		''' <summary>
		''' strTitle holds the combo box's text; an empty value is shown as 様 when the slot is
		''' loaded.
		''' </summary>
		Public strTitle As String
		Public strTelephone As String
		Public strZipCode As String
		Public strAddress1 As String
		Public strAddress2 As String
		Public strFCode As String
	End Structure
End Class
