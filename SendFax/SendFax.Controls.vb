' Declares the SendFax form's controls as fields so that the rest of the class can read their
' values and handle their events. Nothing here creates, positions or initializes them. With Option
' Strict Off, this file allows implicit narrowing conversions and late-bound calls, so assigning
' text to an Integer compiles and converts at run time, throwing if the text is not numeric.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class SendFax
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' Every field is declared WithEvents, so a method in the class with a Handles clause naming
	''' the field is attached to that control's events. Assigning another control to the field moves
	''' those handlers to it, and assigning Nothing detaches them.
	''' </summary>
	Public WithEvents ComboUSERINFO As System.Windows.Forms.ComboBox
	Public WithEvents ComboUSERPOS As System.Windows.Forms.ComboBox
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents FrameUSER As System.Windows.Forms.GroupBox
	Public WithEvents TextCOVER As System.Windows.Forms.TextBox
	Public WithEvents CommandBROCOVER As System.Windows.Forms.Button
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents FrameCOVER As System.Windows.Forms.GroupBox
	Public WithEvents CommandBRODOC4 As System.Windows.Forms.Button
	Public WithEvents CommandBRODOC3 As System.Windows.Forms.Button
	Public WithEvents TextDOC4 As System.Windows.Forms.TextBox
	Public WithEvents TextDOC3 As System.Windows.Forms.TextBox
	Public WithEvents CommandBRODOC2 As System.Windows.Forms.Button
	Public WithEvents TextDOC2 As System.Windows.Forms.TextBox
	Public WithEvents TextDOC1 As System.Windows.Forms.TextBox
	Public WithEvents CommandBRODOC1 As System.Windows.Forms.Button
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents FrameDOC As System.Windows.Forms.GroupBox
	Public WithEvents CommandCancel As System.Windows.Forms.Button
	Public WithEvents CommandOK As System.Windows.Forms.Button
	Public WithEvents TextSENDNUM As System.Windows.Forms.TextBox
	''' <summary>
	''' A VScrollBar raises ValueChanged and Scroll events, and its Value always stays between its
	''' Minimum and Maximum properties.
	''' </summary>
	Public WithEvents VScrollSENDNUM As System.Windows.Forms.VScrollBar
	Public WithEvents TextFCODE As System.Windows.Forms.TextBox
	Public WithEvents TextADDRESS2 As System.Windows.Forms.TextBox
	Public WithEvents TextADDRESS1 As System.Windows.Forms.TextBox
	Public WithEvents TextZIPCODE As System.Windows.Forms.TextBox
	Public WithEvents TextTELEPHONE As System.Windows.Forms.TextBox
	Public WithEvents ComboTITLE As System.Windows.Forms.ComboBox
	Public WithEvents TextNAME As System.Windows.Forms.TextBox
	Public WithEvents TextPOSITION As System.Windows.Forms.TextBox
	Public WithEvents TextDIVISION As System.Windows.Forms.TextBox
	Public WithEvents TextCOMPANY As System.Windows.Forms.TextBox
	Public WithEvents TextFAX As System.Windows.Forms.TextBox
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Picture1 As System.Windows.Forms.Panel
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents FrameSEND As System.Windows.Forms.GroupBox
	Public WithEvents OptionOTHERS As System.Windows.Forms.RadioButton
	Public WithEvents OptionUSER As System.Windows.Forms.RadioButton
	Public WithEvents OptionCOVER As System.Windows.Forms.RadioButton
	Public WithEvents OptionDOC As System.Windows.Forms.RadioButton
	Public WithEvents OptionSEND As System.Windows.Forms.RadioButton
	Public WithEvents Frame As System.Windows.Forms.GroupBox
	''' <summary>
	''' These two fields are typed from AxSFCSLib rather than System.Windows.Forms. Because they are
	''' WithEvents, their events are handled through Handles clauses in the same way as the standard
	''' controls.
	''' </summary>
	Public WithEvents SFCSSendFax1 As AxSFCSLib.AxSFCSSendFax
	Public WithEvents SFCSEnv1 As AxSFCSLib.AxSFCSEnv
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
#End Region
End Class
