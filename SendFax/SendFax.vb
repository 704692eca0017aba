' Defines the fax-sending Windows form, with input controls for a scheduled time (year, month,
' day, hour and minute text boxes paired with scroll bars), line and priority combo boxes and a
' user ID box. Main runs a new instance as the application's form. The constructor may record that
' instance as the shared default before building the controls, and Dispose releases the component
' container.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class SendFax
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 ANSI open-file dialog; the structure is passed ByRef so the dialog can write the
    ''' chosen path back into it, and a nonzero result means the user confirmed.
    ''' </summary>
    Private Declare Function GetOpenFileName Lib "comdlg32.dll" Alias "GetOpenFileNameA" (ByRef pOpenfilename As OPENFILENAME) As Integer

    ''' <summary>
    ''' Win32 OPENFILENAME flag bits; combined with Or they give 4 + 2048 = 2052.
    ''' </summary>
    Private Const OFN_HIDEREADONLY As Short = 4
    Private Const OFN_PATHMUSTEXIST As Short = 2048
    Private Const s_cstTITLE As String = "FAX送信"

    Dim s_SendData0 As SendFaxListData
    Dim s_SendData1 As SendFaxListData
    Dim s_SendData2 As SendFaxListData
    Dim s_SendData3 As SendFaxListData
    Dim s_ofnOPENFILE As OPENFILENAME
    Dim s_strCurSENDNUM As String

    Public WithEvents TextO_C_SETHOUR As System.Windows.Forms.TextBox
    Public WithEvents VScrollO_C_UDHOUR As System.Windows.Forms.VScrollBar
    Public WithEvents VScrollO_C_UDDAY As System.Windows.Forms.VScrollBar
    Public WithEvents TextO_C_SETDAY As System.Windows.Forms.TextBox
    Public WithEvents VScrollO_C_UDYEAR As System.Windows.Forms.VScrollBar
    Public WithEvents TextO_C_SETMINUTE As System.Windows.Forms.TextBox
    Public WithEvents TextO_C_SETYEAR As System.Windows.Forms.TextBox
    Public WithEvents LabelO_STRHOUR As System.Windows.Forms.Label
    Public WithEvents LabelO_C_STRMONTH As System.Windows.Forms.Label
    Public WithEvents LabelO_STRYEAR As System.Windows.Forms.Label
    Public WithEvents FrameO_CHOICETIME As System.Windows.Forms.GroupBox
    Public WithEvents CheckO_CHOICETIME As System.Windows.Forms.CheckBox
    Public WithEvents ComboO_LINE As System.Windows.Forms.ComboBox
    Public WithEvents ComboO_PRI As System.Windows.Forms.ComboBox
    Public WithEvents LabelO_LINE As System.Windows.Forms.Label
    Public WithEvents LabelO_PRI As System.Windows.Forms.Label
    Public WithEvents VScrollO_C_UDMINUTE As System.Windows.Forms.VScrollBar
    Public WithEvents FrameOTHERS As System.Windows.Forms.GroupBox
    Public WithEvents TextUSERID As System.Windows.Forms.TextBox
    Public WithEvents VScrollO_C_UDMONTH As System.Windows.Forms.VScrollBar
    Public WithEvents TextO_C_SETMONTH As System.Windows.Forms.TextBox
    'Form は、Windows フォーム デザイナが必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Shared default instance, set at most once by the constructor.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As SendFax
    Private Shared m_InitializingDefInstance As Boolean
    <System.STAThread()> _
  Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New SendFax())
    End Sub
    Public Sub New()
        MyBase.New()
        ' Only the first instance can become the default; later instances leave it unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'この例外をキャッチする必要はありません
                    If Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'Windows フォーム デザイナをサポートするために必要です
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is disposed only on explicit disposal, not during finalization.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
End Class
