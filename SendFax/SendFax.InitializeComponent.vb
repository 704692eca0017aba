#Region "Imports 定義"

Option Strict Off
Option Explicit On 

Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Drawing
Imports System.Windows.Forms

#End Region

Partial Friend Class SendFax
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SendFax))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FrameOTHERS = New System.Windows.Forms.GroupBox
        Me.FrameO_CHOICETIME = New System.Windows.Forms.GroupBox
        Me.TextO_C_SETMONTH = New System.Windows.Forms.TextBox
        Me.VScrollO_C_UDMONTH = New System.Windows.Forms.VScrollBar
        Me.VScrollO_C_UDMINUTE = New System.Windows.Forms.VScrollBar
        Me.TextO_C_SETMINUTE = New System.Windows.Forms.TextBox
        Me.VScrollO_C_UDHOUR = New System.Windows.Forms.VScrollBar
        Me.TextO_C_SETHOUR = New System.Windows.Forms.TextBox
        Me.VScrollO_C_UDDAY = New System.Windows.Forms.VScrollBar
        Me.TextO_C_SETDAY = New System.Windows.Forms.TextBox
        Me.VScrollO_C_UDYEAR = New System.Windows.Forms.VScrollBar
        Me.TextO_C_SETYEAR = New System.Windows.Forms.TextBox
        Me.LabelO_STRHOUR = New System.Windows.Forms.Label
        Me.LabelO_C_STRMONTH = New System.Windows.Forms.Label
        Me.LabelO_STRYEAR = New System.Windows.Forms.Label
        Me.CheckO_CHOICETIME = New System.Windows.Forms.CheckBox
        Me.ComboO_LINE = New System.Windows.Forms.ComboBox
        Me.ComboO_PRI = New System.Windows.Forms.ComboBox
        Me.LabelO_LINE = New System.Windows.Forms.Label
        Me.LabelO_PRI = New System.Windows.Forms.Label
        Me.FrameUSER = New System.Windows.Forms.GroupBox
        Me.TextUSERID = New System.Windows.Forms.TextBox
        Me.ComboUSERINFO = New System.Windows.Forms.ComboBox
        Me.ComboUSERPOS = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.FrameCOVER = New System.Windows.Forms.GroupBox
        Me.ComboC_FONTNAME = New System.Windows.Forms.ComboBox
        Me.ComboC_FONTSIZE = New System.Windows.Forms.ComboBox
        Me.LabelC_FONTNAME = New System.Windows.Forms.Label
        Me.LabelC_FONTSIZE = New System.Windows.Forms.Label
        Me.TextCOVER = New System.Windows.Forms.TextBox
        Me.CommandBROCOVER = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.FrameDOC = New System.Windows.Forms.GroupBox
        Me.CommandBRODOC4 = New System.Windows.Forms.Button
        Me.CommandBRODOC3 = New System.Windows.Forms.Button
        Me.TextDOC4 = New System.Windows.Forms.TextBox
        Me.TextDOC3 = New System.Windows.Forms.TextBox
        Me.CommandBRODOC2 = New System.Windows.Forms.Button
        Me.TextDOC2 = New System.Windows.Forms.TextBox
        Me.TextDOC1 = New System.Windows.Forms.TextBox
        Me.CommandBRODOC1 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.CommandCancel = New System.Windows.Forms.Button
        Me.CommandOK = New System.Windows.Forms.Button
        Me.FrameSEND = New System.Windows.Forms.GroupBox
        Me.TextSENDNUM = New System.Windows.Forms.TextBox
        Me.VScrollSENDNUM = New System.Windows.Forms.VScrollBar
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.TextFCODE = New System.Windows.Forms.TextBox
        Me.TextADDRESS2 = New System.Windows.Forms.TextBox
        Me.TextADDRESS1 = New System.Windows.Forms.TextBox
        Me.TextZIPCODE = New System.Windows.Forms.TextBox
        Me.TextTELEPHONE = New System.Windows.Forms.TextBox
        Me.ComboTITLE = New System.Windows.Forms.ComboBox
        Me.TextNAME = New System.Windows.Forms.TextBox
        Me.TextPOSITION = New System.Windows.Forms.TextBox
        Me.TextDIVISION = New System.Windows.Forms.TextBox
        Me.TextCOMPANY = New System.Windows.Forms.TextBox
        Me.TextFAX = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame = New System.Windows.Forms.GroupBox
        Me.OptionOTHERS = New System.Windows.Forms.RadioButton
        Me.OptionUSER = New System.Windows.Forms.RadioButton
        Me.OptionCOVER = New System.Windows.Forms.RadioButton
        Me.OptionDOC = New System.Windows.Forms.RadioButton
        Me.OptionSEND = New System.Windows.Forms.RadioButton
        Me.SFCSSendFax1 = New AxSFCSLib.AxSFCSSendFax
        Me.SFCSEnv1 = New AxSFCSLib.AxSFCSEnv
        Me._Line2_0 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me.Line1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Line2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.FrameOTHERS.SuspendLayout()
        Me.FrameO_CHOICETIME.SuspendLayout()
        Me.FrameUSER.SuspendLayout()
        Me.FrameCOVER.SuspendLayout()
        Me.FrameDOC.SuspendLayout()
        Me.FrameSEND.SuspendLayout()
        Me.Picture1.SuspendLayout()
        Me.Frame.SuspendLayout()
        CType(Me.SFCSSendFax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFCSEnv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FrameOTHERS
        '
        Me.FrameOTHERS.BackColor = System.Drawing.SystemColors.Control
        Me.FrameOTHERS.Controls.Add(Me.FrameO_CHOICETIME)
        Me.FrameOTHERS.Controls.Add(Me.CheckO_CHOICETIME)
        Me.FrameOTHERS.Controls.Add(Me.ComboO_LINE)
        Me.FrameOTHERS.Controls.Add(Me.ComboO_PRI)
        Me.FrameOTHERS.Controls.Add(Me.LabelO_LINE)
        Me.FrameOTHERS.Controls.Add(Me.LabelO_PRI)
        Me.FrameOTHERS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameOTHERS.Location = New System.Drawing.Point(272, 240)
        Me.FrameOTHERS.Name = "FrameOTHERS"
        Me.FrameOTHERS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameOTHERS.Size = New System.Drawing.Size(425, 337)
        Me.FrameOTHERS.TabIndex = 54
        Me.FrameOTHERS.TabStop = False
        '
        'FrameO_CHOICETIME
        '
        Me.FrameO_CHOICETIME.BackColor = System.Drawing.SystemColors.Control
        Me.FrameO_CHOICETIME.Controls.Add(Me.TextO_C_SETMONTH)
        Me.FrameO_CHOICETIME.Controls.Add(Me.VScrollO_C_UDMONTH)
        Me.FrameO_CHOICETIME.Controls.Add(Me.VScrollO_C_UDMINUTE)
        Me.FrameO_CHOICETIME.Controls.Add(Me.TextO_C_SETMINUTE)
        Me.FrameO_CHOICETIME.Controls.Add(Me.VScrollO_C_UDHOUR)
        Me.FrameO_CHOICETIME.Controls.Add(Me.TextO_C_SETHOUR)
        Me.FrameO_CHOICETIME.Controls.Add(Me.VScrollO_C_UDDAY)
        Me.FrameO_CHOICETIME.Controls.Add(Me.TextO_C_SETDAY)
        Me.FrameO_CHOICETIME.Controls.Add(Me.VScrollO_C_UDYEAR)
        Me.FrameO_CHOICETIME.Controls.Add(Me.TextO_C_SETYEAR)
        Me.FrameO_CHOICETIME.Controls.Add(Me.LabelO_STRHOUR)
        Me.FrameO_CHOICETIME.Controls.Add(Me.LabelO_C_STRMONTH)
        Me.FrameO_CHOICETIME.Controls.Add(Me.LabelO_STRYEAR)
        Me.FrameO_CHOICETIME.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameO_CHOICETIME.Location = New System.Drawing.Point(16, 120)
        Me.FrameO_CHOICETIME.Name = "FrameO_CHOICETIME"
        Me.FrameO_CHOICETIME.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameO_CHOICETIME.Size = New System.Drawing.Size(361, 49)
        Me.FrameO_CHOICETIME.TabIndex = 60
        Me.FrameO_CHOICETIME.TabStop = False
        '
        'TextO_C_SETMONTH
        '
        Me.TextO_C_SETMONTH.AcceptsReturn = True
        Me.TextO_C_SETMONTH.AutoSize = False
        Me.TextO_C_SETMONTH.BackColor = System.Drawing.SystemColors.Window
        Me.TextO_C_SETMONTH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextO_C_SETMONTH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextO_C_SETMONTH.Location = New System.Drawing.Point(96, 16)
        Me.TextO_C_SETMONTH.MaxLength = 0
        Me.TextO_C_SETMONTH.Name = "TextO_C_SETMONTH"
        Me.TextO_C_SETMONTH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextO_C_SETMONTH.Size = New System.Drawing.Size(33, 18)
        Me.TextO_C_SETMONTH.TabIndex = 64
        Me.TextO_C_SETMONTH.Text = ""
        '
        'VScrollO_C_UDMONTH
        '
        Me.VScrollO_C_UDMONTH.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollO_C_UDMONTH.LargeChange = 1
        Me.VScrollO_C_UDMONTH.Location = New System.Drawing.Point(128, 16)
        Me.VScrollO_C_UDMONTH.Maximum = 12
        Me.VScrollO_C_UDMONTH.Minimum = 1
        Me.VScrollO_C_UDMONTH.Name = "VScrollO_C_UDMONTH"
        Me.VScrollO_C_UDMONTH.Size = New System.Drawing.Size(17, 17)
        Me.VScrollO_C_UDMONTH.TabIndex = 65
        Me.VScrollO_C_UDMONTH.TabStop = True
        Me.VScrollO_C_UDMONTH.Value = 1
        '
        'VScrollO_C_UDMINUTE
        '
        Me.VScrollO_C_UDMINUTE.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollO_C_UDMINUTE.LargeChange = 1
        Me.VScrollO_C_UDMINUTE.Location = New System.Drawing.Point(328, 16)
        Me.VScrollO_C_UDMINUTE.Maximum = 59
        Me.VScrollO_C_UDMINUTE.Name = "VScrollO_C_UDMINUTE"
        Me.VScrollO_C_UDMINUTE.Size = New System.Drawing.Size(17, 17)
        Me.VScrollO_C_UDMINUTE.TabIndex = 73
        Me.VScrollO_C_UDMINUTE.TabStop = True
        Me.VScrollO_C_UDMINUTE.Value = 1
        '
        'TextO_C_SETMINUTE
        '
        Me.TextO_C_SETMINUTE.AcceptsReturn = True
        Me.TextO_C_SETMINUTE.AutoSize = False
        Me.TextO_C_SETMINUTE.BackColor = System.Drawing.SystemColors.Window
        Me.TextO_C_SETMINUTE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextO_C_SETMINUTE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextO_C_SETMINUTE.Location = New System.Drawing.Point(296, 16)
        Me.TextO_C_SETMINUTE.MaxLength = 0
        Me.TextO_C_SETMINUTE.Name = "TextO_C_SETMINUTE"
        Me.TextO_C_SETMINUTE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextO_C_SETMINUTE.Size = New System.Drawing.Size(33, 18)
        Me.TextO_C_SETMINUTE.TabIndex = 72
        Me.TextO_C_SETMINUTE.Text = ""
        '
        'VScrollO_C_UDHOUR
        '
        Me.VScrollO_C_UDHOUR.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollO_C_UDHOUR.LargeChange = 1
        Me.VScrollO_C_UDHOUR.Location = New System.Drawing.Point(264, 16)
        Me.VScrollO_C_UDHOUR.Maximum = 23
        Me.VScrollO_C_UDHOUR.Name = "VScrollO_C_UDHOUR"
        Me.VScrollO_C_UDHOUR.Size = New System.Drawing.Size(17, 17)
        Me.VScrollO_C_UDHOUR.TabIndex = 70
        Me.VScrollO_C_UDHOUR.TabStop = True
        Me.VScrollO_C_UDHOUR.Value = 1
        '
        'TextO_C_SETHOUR
        '
        Me.TextO_C_SETHOUR.AcceptsReturn = True
        Me.TextO_C_SETHOUR.AutoSize = False
        Me.TextO_C_SETHOUR.BackColor = System.Drawing.SystemColors.Window
        Me.TextO_C_SETHOUR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextO_C_SETHOUR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextO_C_SETHOUR.Location = New System.Drawing.Point(232, 16)
        Me.TextO_C_SETHOUR.MaxLength = 0
        Me.TextO_C_SETHOUR.Name = "TextO_C_SETHOUR"
        Me.TextO_C_SETHOUR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextO_C_SETHOUR.Size = New System.Drawing.Size(33, 18)
        Me.TextO_C_SETHOUR.TabIndex = 69
        Me.TextO_C_SETHOUR.Text = ""
        '
        'VScrollO_C_UDDAY
        '
        Me.VScrollO_C_UDDAY.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollO_C_UDDAY.LargeChange = 1
        Me.VScrollO_C_UDDAY.Location = New System.Drawing.Point(192, 16)
        Me.VScrollO_C_UDDAY.Maximum = 31
        Me.VScrollO_C_UDDAY.Minimum = 1
        Me.VScrollO_C_UDDAY.Name = "VScrollO_C_UDDAY"
        Me.VScrollO_C_UDDAY.Size = New System.Drawing.Size(17, 17)
        Me.VScrollO_C_UDDAY.TabIndex = 68
        Me.VScrollO_C_UDDAY.TabStop = True
        Me.VScrollO_C_UDDAY.Value = 1
        '
        'TextO_C_SETDAY
        '
        Me.TextO_C_SETDAY.AcceptsReturn = True
        Me.TextO_C_SETDAY.AutoSize = False
        Me.TextO_C_SETDAY.BackColor = System.Drawing.SystemColors.Window
        Me.TextO_C_SETDAY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextO_C_SETDAY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextO_C_SETDAY.Location = New System.Drawing.Point(160, 16)
        Me.TextO_C_SETDAY.MaxLength = 0
        Me.TextO_C_SETDAY.Name = "TextO_C_SETDAY"
        Me.TextO_C_SETDAY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextO_C_SETDAY.Size = New System.Drawing.Size(33, 18)
        Me.TextO_C_SETDAY.TabIndex = 67
        Me.TextO_C_SETDAY.Text = ""
        '
        'VScrollO_C_UDYEAR
        '
        Me.VScrollO_C_UDYEAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollO_C_UDYEAR.LargeChange = 1
        Me.VScrollO_C_UDYEAR.Location = New System.Drawing.Point(64, 16)
        Me.VScrollO_C_UDYEAR.Maximum = 9999
        Me.VScrollO_C_UDYEAR.Minimum = 1
        Me.VScrollO_C_UDYEAR.Name = "VScrollO_C_UDYEAR"
        Me.VScrollO_C_UDYEAR.Size = New System.Drawing.Size(17, 17)
        Me.VScrollO_C_UDYEAR.TabIndex = 62
        Me.VScrollO_C_UDYEAR.TabStop = True
        Me.VScrollO_C_UDYEAR.Value = 1
        '
        'TextO_C_SETYEAR
        '
        Me.TextO_C_SETYEAR.AcceptsReturn = True
        Me.TextO_C_SETYEAR.AutoSize = False
        Me.TextO_C_SETYEAR.BackColor = System.Drawing.SystemColors.Window
        Me.TextO_C_SETYEAR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextO_C_SETYEAR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextO_C_SETYEAR.Location = New System.Drawing.Point(16, 16)
        Me.TextO_C_SETYEAR.MaxLength = 0
        Me.TextO_C_SETYEAR.Name = "TextO_C_SETYEAR"
        Me.TextO_C_SETYEAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextO_C_SETYEAR.Size = New System.Drawing.Size(49, 18)
        Me.TextO_C_SETYEAR.TabIndex = 61
        Me.TextO_C_SETYEAR.Text = ""
        '
        'LabelO_STRHOUR
        '
        Me.LabelO_STRHOUR.BackColor = System.Drawing.SystemColors.Control
        Me.LabelO_STRHOUR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelO_STRHOUR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelO_STRHOUR.Location = New System.Drawing.Point(280, 16)
        Me.LabelO_STRHOUR.Name = "LabelO_STRHOUR"
        Me.LabelO_STRHOUR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelO_STRHOUR.Size = New System.Drawing.Size(17, 17)
        Me.LabelO_STRHOUR.TabIndex = 71
        Me.LabelO_STRHOUR.Text = ":"
        Me.LabelO_STRHOUR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelO_C_STRMONTH
        '
        Me.LabelO_C_STRMONTH.BackColor = System.Drawing.SystemColors.Control
        Me.LabelO_C_STRMONTH.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelO_C_STRMONTH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelO_C_STRMONTH.Location = New System.Drawing.Point(144, 16)
        Me.LabelO_C_STRMONTH.Name = "LabelO_C_STRMONTH"
        Me.LabelO_C_STRMONTH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelO_C_STRMONTH.Size = New System.Drawing.Size(17, 17)
        Me.LabelO_C_STRMONTH.TabIndex = 66
        Me.LabelO_C_STRMONTH.Text = "/"
        Me.LabelO_C_STRMONTH.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelO_STRYEAR
        '
        Me.LabelO_STRYEAR.BackColor = System.Drawing.SystemColors.Control
        Me.LabelO_STRYEAR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelO_STRYEAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelO_STRYEAR.Location = New System.Drawing.Point(80, 16)
        Me.LabelO_STRYEAR.Name = "LabelO_STRYEAR"
        Me.LabelO_STRYEAR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelO_STRYEAR.Size = New System.Drawing.Size(17, 17)
        Me.LabelO_STRYEAR.TabIndex = 63
        Me.LabelO_STRYEAR.Text = "/"
        Me.LabelO_STRYEAR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckO_CHOICETIME
        '
        Me.CheckO_CHOICETIME.BackColor = System.Drawing.SystemColors.Control
        Me.CheckO_CHOICETIME.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckO_CHOICETIME.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckO_CHOICETIME.Location = New System.Drawing.Point(16, 96)
        Me.CheckO_CHOICETIME.Name = "CheckO_CHOICETIME"
        Me.CheckO_CHOICETIME.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckO_CHOICETIME.Size = New System.Drawing.Size(105, 17)
        Me.CheckO_CHOICETIME.TabIndex = 59
        Me.CheckO_CHOICETIME.Text = "送信時刻(&S)"
        '
        'ComboO_LINE
        '
        Me.ComboO_LINE.BackColor = System.Drawing.SystemColors.Window
        Me.ComboO_LINE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboO_LINE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboO_LINE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboO_LINE.Location = New System.Drawing.Point(128, 32)
        Me.ComboO_LINE.Name = "ComboO_LINE"
        Me.ComboO_LINE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboO_LINE.Size = New System.Drawing.Size(113, 20)
        Me.ComboO_LINE.TabIndex = 56
        '
        'ComboO_PRI
        '
        Me.ComboO_PRI.BackColor = System.Drawing.SystemColors.Window
        Me.ComboO_PRI.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboO_PRI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboO_PRI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboO_PRI.Location = New System.Drawing.Point(128, 64)
        Me.ComboO_PRI.Name = "ComboO_PRI"
        Me.ComboO_PRI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboO_PRI.Size = New System.Drawing.Size(113, 20)
        Me.ComboO_PRI.TabIndex = 58
        '
        'LabelO_LINE
        '
        Me.LabelO_LINE.BackColor = System.Drawing.SystemColors.Control
        Me.LabelO_LINE.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelO_LINE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelO_LINE.Location = New System.Drawing.Point(16, 32)
        Me.LabelO_LINE.Name = "LabelO_LINE"
        Me.LabelO_LINE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelO_LINE.Size = New System.Drawing.Size(97, 17)
        Me.LabelO_LINE.TabIndex = 55
        Me.LabelO_LINE.Text = "回線(&L)："
        '
        'LabelO_PRI
        '
        Me.LabelO_PRI.BackColor = System.Drawing.SystemColors.Control
        Me.LabelO_PRI.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelO_PRI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelO_PRI.Location = New System.Drawing.Point(16, 64)
        Me.LabelO_PRI.Name = "LabelO_PRI"
        Me.LabelO_PRI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelO_PRI.Size = New System.Drawing.Size(89, 17)
        Me.LabelO_PRI.TabIndex = 57
        Me.LabelO_PRI.Text = "優先順位(&P)："
        '
        'FrameUSER
        '
        Me.FrameUSER.BackColor = System.Drawing.SystemColors.Control
        Me.FrameUSER.Controls.Add(Me.TextUSERID)
        Me.FrameUSER.Controls.Add(Me.ComboUSERINFO)
        Me.FrameUSER.Controls.Add(Me.ComboUSERPOS)
        Me.FrameUSER.Controls.Add(Me.Label22)
        Me.FrameUSER.Controls.Add(Me.Label21)
        Me.FrameUSER.Controls.Add(Me.Label20)
        Me.FrameUSER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameUSER.Location = New System.Drawing.Point(40, 128)
        Me.FrameUSER.Name = "FrameUSER"
        Me.FrameUSER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameUSER.Size = New System.Drawing.Size(425, 337)
        Me.FrameUSER.TabIndex = 13
        Me.FrameUSER.TabStop = False
        '
        'TextUSERID
        '
        Me.TextUSERID.AcceptsReturn = True
        Me.TextUSERID.AutoSize = False
        Me.TextUSERID.BackColor = System.Drawing.SystemColors.Window
        Me.TextUSERID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextUSERID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextUSERID.Location = New System.Drawing.Point(128, 96)
        Me.TextUSERID.MaxLength = 0
        Me.TextUSERID.Name = "TextUSERID"
        Me.TextUSERID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextUSERID.Size = New System.Drawing.Size(137, 18)
        Me.TextUSERID.TabIndex = 53
        Me.TextUSERID.Text = ""
        '
        'ComboUSERINFO
        '
        Me.ComboUSERINFO.BackColor = System.Drawing.SystemColors.Window
        Me.ComboUSERINFO.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboUSERINFO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboUSERINFO.Location = New System.Drawing.Point(128, 64)
        Me.ComboUSERINFO.Name = "ComboUSERINFO"
        Me.ComboUSERINFO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboUSERINFO.Size = New System.Drawing.Size(113, 20)
        Me.ComboUSERINFO.TabIndex = 52
        '
        'ComboUSERPOS
        '
        Me.ComboUSERPOS.BackColor = System.Drawing.SystemColors.Window
        Me.ComboUSERPOS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboUSERPOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboUSERPOS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboUSERPOS.Location = New System.Drawing.Point(128, 32)
        Me.ComboUSERPOS.Name = "ComboUSERPOS"
        Me.ComboUSERPOS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboUSERPOS.Size = New System.Drawing.Size(113, 20)
        Me.ComboUSERPOS.TabIndex = 51
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(16, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(104, 17)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "自局電話番号(&E)："
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(16, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(89, 17)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "記録情報(&B)："
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(16, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(97, 17)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "記録位置(&A)："
        '
        'FrameCOVER
        '
        Me.FrameCOVER.BackColor = System.Drawing.SystemColors.Control
        Me.FrameCOVER.Controls.Add(Me.ComboC_FONTNAME)
        Me.FrameCOVER.Controls.Add(Me.ComboC_FONTSIZE)
        Me.FrameCOVER.Controls.Add(Me.LabelC_FONTNAME)
        Me.FrameCOVER.Controls.Add(Me.LabelC_FONTSIZE)
        Me.FrameCOVER.Controls.Add(Me.TextCOVER)
        Me.FrameCOVER.Controls.Add(Me.CommandBROCOVER)
        Me.FrameCOVER.Controls.Add(Me.Label19)
        Me.FrameCOVER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameCOVER.Location = New System.Drawing.Point(216, 64)
        Me.FrameCOVER.Name = "FrameCOVER"
        Me.FrameCOVER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCOVER.Size = New System.Drawing.Size(425, 337)
        Me.FrameCOVER.TabIndex = 12
        Me.FrameCOVER.TabStop = False
        '
        'ComboC_FONTNAME
        '
        Me.ComboC_FONTNAME.BackColor = System.Drawing.SystemColors.Window
        Me.ComboC_FONTNAME.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboC_FONTNAME.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboC_FONTNAME.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboC_FONTNAME.Location = New System.Drawing.Point(128, 64)
        Me.ComboC_FONTNAME.Name = "ComboC_FONTNAME"
        Me.ComboC_FONTNAME.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboC_FONTNAME.Size = New System.Drawing.Size(96, 20)
        Me.ComboC_FONTNAME.TabIndex = 60
        '
        'ComboC_FONTSIZE
        '
        Me.ComboC_FONTSIZE.BackColor = System.Drawing.SystemColors.Window
        Me.ComboC_FONTSIZE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboC_FONTSIZE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboC_FONTSIZE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboC_FONTSIZE.Location = New System.Drawing.Point(128, 96)
        Me.ComboC_FONTSIZE.Name = "ComboC_FONTSIZE"
        Me.ComboC_FONTSIZE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboC_FONTSIZE.Size = New System.Drawing.Size(80, 20)
        Me.ComboC_FONTSIZE.TabIndex = 62
        '
        'LabelC_FONTNAME
        '
        Me.LabelC_FONTNAME.BackColor = System.Drawing.SystemColors.Control
        Me.LabelC_FONTNAME.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelC_FONTNAME.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC_FONTNAME.Location = New System.Drawing.Point(16, 64)
        Me.LabelC_FONTNAME.Name = "LabelC_FONTNAME"
        Me.LabelC_FONTNAME.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelC_FONTNAME.Size = New System.Drawing.Size(97, 17)
        Me.LabelC_FONTNAME.TabIndex = 59
        Me.LabelC_FONTNAME.Text = "フォント名(&B)："
        '
        'LabelC_FONTSIZE
        '
        Me.LabelC_FONTSIZE.BackColor = System.Drawing.SystemColors.Control
        Me.LabelC_FONTSIZE.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelC_FONTSIZE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelC_FONTSIZE.Location = New System.Drawing.Point(16, 96)
        Me.LabelC_FONTSIZE.Name = "LabelC_FONTSIZE"
        Me.LabelC_FONTSIZE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelC_FONTSIZE.Size = New System.Drawing.Size(89, 17)
        Me.LabelC_FONTSIZE.TabIndex = 61
        Me.LabelC_FONTSIZE.Text = "フォントサイズ(&E)："
        '
        'TextCOVER
        '
        Me.TextCOVER.AcceptsReturn = True
        Me.TextCOVER.AutoSize = False
        Me.TextCOVER.BackColor = System.Drawing.SystemColors.Window
        Me.TextCOVER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextCOVER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextCOVER.Location = New System.Drawing.Point(88, 32)
        Me.TextCOVER.MaxLength = 0
        Me.TextCOVER.Name = "TextCOVER"
        Me.TextCOVER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextCOVER.Size = New System.Drawing.Size(265, 18)
        Me.TextCOVER.TabIndex = 46
        Me.TextCOVER.Text = ""
        '
        'CommandBROCOVER
        '
        Me.CommandBROCOVER.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBROCOVER.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBROCOVER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBROCOVER.Location = New System.Drawing.Point(360, 32)
        Me.CommandBROCOVER.Name = "CommandBROCOVER"
        Me.CommandBROCOVER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBROCOVER.Size = New System.Drawing.Size(25, 17)
        Me.CommandBROCOVER.TabIndex = 45
        Me.CommandBROCOVER.Text = "..."
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(16, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(65, 17)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "送付状(&A)："
        '
        'FrameDOC
        '
        Me.FrameDOC.BackColor = System.Drawing.SystemColors.Control
        Me.FrameDOC.Controls.Add(Me.CommandBRODOC4)
        Me.FrameDOC.Controls.Add(Me.CommandBRODOC3)
        Me.FrameDOC.Controls.Add(Me.TextDOC4)
        Me.FrameDOC.Controls.Add(Me.TextDOC3)
        Me.FrameDOC.Controls.Add(Me.CommandBRODOC2)
        Me.FrameDOC.Controls.Add(Me.TextDOC2)
        Me.FrameDOC.Controls.Add(Me.TextDOC1)
        Me.FrameDOC.Controls.Add(Me.CommandBRODOC1)
        Me.FrameDOC.Controls.Add(Me.Label18)
        Me.FrameDOC.Controls.Add(Me.Label17)
        Me.FrameDOC.Controls.Add(Me.Label16)
        Me.FrameDOC.Controls.Add(Me.Label15)
        Me.FrameDOC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameDOC.Location = New System.Drawing.Point(184, 32)
        Me.FrameDOC.Name = "FrameDOC"
        Me.FrameDOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameDOC.Size = New System.Drawing.Size(425, 337)
        Me.FrameDOC.TabIndex = 11
        Me.FrameDOC.TabStop = False
        '
        'CommandBRODOC4
        '
        Me.CommandBRODOC4.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBRODOC4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBRODOC4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBRODOC4.Location = New System.Drawing.Point(360, 128)
        Me.CommandBRODOC4.Name = "CommandBRODOC4"
        Me.CommandBRODOC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBRODOC4.Size = New System.Drawing.Size(25, 17)
        Me.CommandBRODOC4.TabIndex = 44
        Me.CommandBRODOC4.Text = "..."
        '
        'CommandBRODOC3
        '
        Me.CommandBRODOC3.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBRODOC3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBRODOC3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBRODOC3.Location = New System.Drawing.Point(360, 96)
        Me.CommandBRODOC3.Name = "CommandBRODOC3"
        Me.CommandBRODOC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBRODOC3.Size = New System.Drawing.Size(25, 17)
        Me.CommandBRODOC3.TabIndex = 43
        Me.CommandBRODOC3.Text = "..."
        '
        'TextDOC4
        '
        Me.TextDOC4.AcceptsReturn = True
        Me.TextDOC4.AutoSize = False
        Me.TextDOC4.BackColor = System.Drawing.SystemColors.Window
        Me.TextDOC4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDOC4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDOC4.Location = New System.Drawing.Point(88, 128)
        Me.TextDOC4.MaxLength = 0
        Me.TextDOC4.Name = "TextDOC4"
        Me.TextDOC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDOC4.Size = New System.Drawing.Size(265, 18)
        Me.TextDOC4.TabIndex = 42
        Me.TextDOC4.Text = ""
        '
        'TextDOC3
        '
        Me.TextDOC3.AcceptsReturn = True
        Me.TextDOC3.AutoSize = False
        Me.TextDOC3.BackColor = System.Drawing.SystemColors.Window
        Me.TextDOC3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDOC3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDOC3.Location = New System.Drawing.Point(88, 96)
        Me.TextDOC3.MaxLength = 0
        Me.TextDOC3.Name = "TextDOC3"
        Me.TextDOC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDOC3.Size = New System.Drawing.Size(265, 18)
        Me.TextDOC3.TabIndex = 41
        Me.TextDOC3.Text = ""
        '
        'CommandBRODOC2
        '
        Me.CommandBRODOC2.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBRODOC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBRODOC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBRODOC2.Location = New System.Drawing.Point(360, 64)
        Me.CommandBRODOC2.Name = "CommandBRODOC2"
        Me.CommandBRODOC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBRODOC2.Size = New System.Drawing.Size(25, 17)
        Me.CommandBRODOC2.TabIndex = 38
        Me.CommandBRODOC2.Text = "..."
        '
        'TextDOC2
        '
        Me.TextDOC2.AcceptsReturn = True
        Me.TextDOC2.AutoSize = False
        Me.TextDOC2.BackColor = System.Drawing.SystemColors.Window
        Me.TextDOC2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDOC2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDOC2.Location = New System.Drawing.Point(88, 64)
        Me.TextDOC2.MaxLength = 0
        Me.TextDOC2.Name = "TextDOC2"
        Me.TextDOC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDOC2.Size = New System.Drawing.Size(265, 18)
        Me.TextDOC2.TabIndex = 37
        Me.TextDOC2.Text = ""
        '
        'TextDOC1
        '
        Me.TextDOC1.AcceptsReturn = True
        Me.TextDOC1.AutoSize = False
        Me.TextDOC1.BackColor = System.Drawing.SystemColors.Window
        Me.TextDOC1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDOC1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDOC1.Location = New System.Drawing.Point(88, 32)
        Me.TextDOC1.MaxLength = 0
        Me.TextDOC1.Name = "TextDOC1"
        Me.TextDOC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDOC1.Size = New System.Drawing.Size(265, 18)
        Me.TextDOC1.TabIndex = 34
        Me.TextDOC1.Text = ""
        '
        'CommandBRODOC1
        '
        Me.CommandBRODOC1.BackColor = System.Drawing.SystemColors.Control
        Me.CommandBRODOC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandBRODOC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandBRODOC1.Location = New System.Drawing.Point(360, 32)
        Me.CommandBRODOC1.Name = "CommandBRODOC1"
        Me.CommandBRODOC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandBRODOC1.Size = New System.Drawing.Size(25, 17)
        Me.CommandBRODOC1.TabIndex = 33
        Me.CommandBRODOC1.Text = "..."
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(16, 128)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(65, 17)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "原稿４(&F)："
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(16, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(65, 17)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "原稿３(&E)："
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(16, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(65, 17)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "原稿２(&B)："
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(16, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(65, 17)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "原稿１(&A)："
        '
        'CommandCancel
        '
        Me.CommandCancel.BackColor = System.Drawing.SystemColors.Control
        Me.CommandCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandCancel.Location = New System.Drawing.Point(480, 384)
        Me.CommandCancel.Name = "CommandCancel"
        Me.CommandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandCancel.Size = New System.Drawing.Size(89, 25)
        Me.CommandCancel.TabIndex = 8
        Me.CommandCancel.Text = "キャンセル"
        '
        'CommandOK
        '
        Me.CommandOK.BackColor = System.Drawing.SystemColors.Control
        Me.CommandOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandOK.Location = New System.Drawing.Point(24, 360)
        Me.CommandOK.Name = "CommandOK"
        Me.CommandOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandOK.Size = New System.Drawing.Size(113, 41)
        Me.CommandOK.TabIndex = 2
        Me.CommandOK.Text = "送信（&G）"
        '
        'FrameSEND
        '
        Me.FrameSEND.BackColor = System.Drawing.SystemColors.Control
        Me.FrameSEND.Controls.Add(Me.TextSENDNUM)
        Me.FrameSEND.Controls.Add(Me.VScrollSENDNUM)
        Me.FrameSEND.Controls.Add(Me.Picture1)
        Me.FrameSEND.Controls.Add(Me.Label2)
        Me.FrameSEND.Controls.Add(Me.Label1)
        Me.FrameSEND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameSEND.Location = New System.Drawing.Point(160, 8)
        Me.FrameSEND.Name = "FrameSEND"
        Me.FrameSEND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameSEND.Size = New System.Drawing.Size(425, 337)
        Me.FrameSEND.TabIndex = 1
        Me.FrameSEND.TabStop = False
        '
        'TextSENDNUM
        '
        Me.TextSENDNUM.AcceptsReturn = True
        Me.TextSENDNUM.AutoSize = False
        Me.TextSENDNUM.BackColor = System.Drawing.SystemColors.Window
        Me.TextSENDNUM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextSENDNUM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextSENDNUM.Location = New System.Drawing.Point(80, 16)
        Me.TextSENDNUM.MaxLength = 0
        Me.TextSENDNUM.Name = "TextSENDNUM"
        Me.TextSENDNUM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextSENDNUM.Size = New System.Drawing.Size(33, 18)
        Me.TextSENDNUM.TabIndex = 74
        Me.TextSENDNUM.Text = ""
        '
        'VScrollSENDNUM
        '
        Me.VScrollSENDNUM.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollSENDNUM.LargeChange = 1
        Me.VScrollSENDNUM.Location = New System.Drawing.Point(112, 16)
        Me.VScrollSENDNUM.Maximum = 4
        Me.VScrollSENDNUM.Minimum = 1
        Me.VScrollSENDNUM.Name = "VScrollSENDNUM"
        Me.VScrollSENDNUM.Size = New System.Drawing.Size(17, 17)
        Me.VScrollSENDNUM.TabIndex = 75
        Me.VScrollSENDNUM.TabStop = True
        Me.VScrollSENDNUM.Value = 1
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Controls.Add(Me.TextFCODE)
        Me.Picture1.Controls.Add(Me.TextADDRESS2)
        Me.Picture1.Controls.Add(Me.TextADDRESS1)
        Me.Picture1.Controls.Add(Me.TextZIPCODE)
        Me.Picture1.Controls.Add(Me.TextTELEPHONE)
        Me.Picture1.Controls.Add(Me.ComboTITLE)
        Me.Picture1.Controls.Add(Me.TextNAME)
        Me.Picture1.Controls.Add(Me.TextPOSITION)
        Me.Picture1.Controls.Add(Me.TextDIVISION)
        Me.Picture1.Controls.Add(Me.TextCOMPANY)
        Me.Picture1.Controls.Add(Me.TextFAX)
        Me.Picture1.Controls.Add(Me.Label14)
        Me.Picture1.Controls.Add(Me.Label13)
        Me.Picture1.Controls.Add(Me.Label12)
        Me.Picture1.Controls.Add(Me.Label11)
        Me.Picture1.Controls.Add(Me.Label10)
        Me.Picture1.Controls.Add(Me.Label9)
        Me.Picture1.Controls.Add(Me.Label8)
        Me.Picture1.Controls.Add(Me.Label7)
        Me.Picture1.Controls.Add(Me.Label6)
        Me.Picture1.Controls.Add(Me.Label5)
        Me.Picture1.Controls.Add(Me.Line4)
        Me.Picture1.Controls.Add(Me.Line3)
        Me.Picture1.Controls.Add(Me.Label4)
        Me.Picture1.Controls.Add(Me.Label3)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(16, 40)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(393, 289)
        Me.Picture1.TabIndex = 5
        Me.Picture1.TabStop = True
        '
        'TextFCODE
        '
        Me.TextFCODE.AcceptsReturn = True
        Me.TextFCODE.AutoSize = False
        Me.TextFCODE.BackColor = System.Drawing.SystemColors.Window
        Me.TextFCODE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextFCODE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextFCODE.Location = New System.Drawing.Point(104, 256)
        Me.TextFCODE.MaxLength = 0
        Me.TextFCODE.Name = "TextFCODE"
        Me.TextFCODE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextFCODE.Size = New System.Drawing.Size(145, 18)
        Me.TextFCODE.TabIndex = 22
        Me.TextFCODE.Text = ""
        '
        'TextADDRESS2
        '
        Me.TextADDRESS2.AcceptsReturn = True
        Me.TextADDRESS2.AutoSize = False
        Me.TextADDRESS2.BackColor = System.Drawing.SystemColors.Window
        Me.TextADDRESS2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextADDRESS2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextADDRESS2.Location = New System.Drawing.Point(104, 232)
        Me.TextADDRESS2.MaxLength = 0
        Me.TextADDRESS2.Name = "TextADDRESS2"
        Me.TextADDRESS2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextADDRESS2.Size = New System.Drawing.Size(273, 18)
        Me.TextADDRESS2.TabIndex = 21
        Me.TextADDRESS2.Text = ""
        '
        'TextADDRESS1
        '
        Me.TextADDRESS1.AcceptsReturn = True
        Me.TextADDRESS1.AutoSize = False
        Me.TextADDRESS1.BackColor = System.Drawing.SystemColors.Window
        Me.TextADDRESS1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextADDRESS1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextADDRESS1.Location = New System.Drawing.Point(104, 208)
        Me.TextADDRESS1.MaxLength = 0
        Me.TextADDRESS1.Name = "TextADDRESS1"
        Me.TextADDRESS1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextADDRESS1.Size = New System.Drawing.Size(273, 18)
        Me.TextADDRESS1.TabIndex = 20
        Me.TextADDRESS1.Text = ""
        '
        'TextZIPCODE
        '
        Me.TextZIPCODE.AcceptsReturn = True
        Me.TextZIPCODE.AutoSize = False
        Me.TextZIPCODE.BackColor = System.Drawing.SystemColors.Window
        Me.TextZIPCODE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextZIPCODE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextZIPCODE.Location = New System.Drawing.Point(104, 184)
        Me.TextZIPCODE.MaxLength = 0
        Me.TextZIPCODE.Name = "TextZIPCODE"
        Me.TextZIPCODE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextZIPCODE.Size = New System.Drawing.Size(89, 18)
        Me.TextZIPCODE.TabIndex = 19
        Me.TextZIPCODE.Text = ""
        '
        'TextTELEPHONE
        '
        Me.TextTELEPHONE.AcceptsReturn = True
        Me.TextTELEPHONE.AutoSize = False
        Me.TextTELEPHONE.BackColor = System.Drawing.SystemColors.Window
        Me.TextTELEPHONE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextTELEPHONE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTELEPHONE.Location = New System.Drawing.Point(104, 160)
        Me.TextTELEPHONE.MaxLength = 0
        Me.TextTELEPHONE.Name = "TextTELEPHONE"
        Me.TextTELEPHONE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTELEPHONE.Size = New System.Drawing.Size(145, 18)
        Me.TextTELEPHONE.TabIndex = 18
        Me.TextTELEPHONE.Text = ""
        '
        'ComboTITLE
        '
        Me.ComboTITLE.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTITLE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboTITLE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboTITLE.Location = New System.Drawing.Point(104, 136)
        Me.ComboTITLE.Name = "ComboTITLE"
        Me.ComboTITLE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboTITLE.Size = New System.Drawing.Size(113, 20)
        Me.ComboTITLE.TabIndex = 17
        '
        'TextNAME
        '
        Me.TextNAME.AcceptsReturn = True
        Me.TextNAME.AutoSize = False
        Me.TextNAME.BackColor = System.Drawing.SystemColors.Window
        Me.TextNAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextNAME.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextNAME.Location = New System.Drawing.Point(104, 112)
        Me.TextNAME.MaxLength = 0
        Me.TextNAME.Name = "TextNAME"
        Me.TextNAME.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextNAME.Size = New System.Drawing.Size(273, 18)
        Me.TextNAME.TabIndex = 16
        Me.TextNAME.Text = ""
        '
        'TextPOSITION
        '
        Me.TextPOSITION.AcceptsReturn = True
        Me.TextPOSITION.AutoSize = False
        Me.TextPOSITION.BackColor = System.Drawing.SystemColors.Window
        Me.TextPOSITION.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextPOSITION.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextPOSITION.Location = New System.Drawing.Point(104, 88)
        Me.TextPOSITION.MaxLength = 0
        Me.TextPOSITION.Name = "TextPOSITION"
        Me.TextPOSITION.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextPOSITION.Size = New System.Drawing.Size(273, 18)
        Me.TextPOSITION.TabIndex = 15
        Me.TextPOSITION.Text = ""
        '
        'TextDIVISION
        '
        Me.TextDIVISION.AcceptsReturn = True
        Me.TextDIVISION.AutoSize = False
        Me.TextDIVISION.BackColor = System.Drawing.SystemColors.Window
        Me.TextDIVISION.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextDIVISION.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextDIVISION.Location = New System.Drawing.Point(104, 64)
        Me.TextDIVISION.MaxLength = 0
        Me.TextDIVISION.Name = "TextDIVISION"
        Me.TextDIVISION.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextDIVISION.Size = New System.Drawing.Size(273, 18)
        Me.TextDIVISION.TabIndex = 14
        Me.TextDIVISION.Text = ""
        '
        'TextCOMPANY
        '
        Me.TextCOMPANY.AcceptsReturn = True
        Me.TextCOMPANY.AutoSize = False
        Me.TextCOMPANY.BackColor = System.Drawing.SystemColors.Window
        Me.TextCOMPANY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextCOMPANY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextCOMPANY.Location = New System.Drawing.Point(104, 40)
        Me.TextCOMPANY.MaxLength = 0
        Me.TextCOMPANY.Name = "TextCOMPANY"
        Me.TextCOMPANY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextCOMPANY.Size = New System.Drawing.Size(273, 18)
        Me.TextCOMPANY.TabIndex = 10
        Me.TextCOMPANY.Text = ""
        '
        'TextFAX
        '
        Me.TextFAX.AcceptsReturn = True
        Me.TextFAX.AutoSize = False
        Me.TextFAX.BackColor = System.Drawing.SystemColors.Window
        Me.TextFAX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextFAX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextFAX.Location = New System.Drawing.Point(104, 8)
        Me.TextFAX.MaxLength = 0
        Me.TextFAX.Name = "TextFAX"
        Me.TextFAX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextFAX.Size = New System.Drawing.Size(105, 18)
        Me.TextFAX.TabIndex = 7
        Me.TextFAX.Text = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(216, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(161, 17)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "←未記入でこの相手先は無効"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(89, 17)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Fコード(&N)："
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(89, 17)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "住所２(&M)："
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(89, 17)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "住所１(&L)："
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(89, 17)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "〒(&K)："
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(89, 17)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "電話番号(&J)："
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(89, 17)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "敬称(&I)："
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(89, 17)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "氏名(&H)："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "役職名(&F)："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "所属名(&E)："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Line4.Location = New System.Drawing.Point(0, 33)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(392, 1)
        Me.Line4.TabIndex = 33
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Line3.Location = New System.Drawing.Point(0, 32)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(392, 1)
        Me.Line3.TabIndex = 34
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "会社名(&B)："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "FAX番号(&A)："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(65, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "相手先（&O）:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(136, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(25, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "／４"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame
        '
        Me.Frame.BackColor = System.Drawing.SystemColors.Control
        Me.Frame.Controls.Add(Me.OptionOTHERS)
        Me.Frame.Controls.Add(Me.OptionUSER)
        Me.Frame.Controls.Add(Me.OptionCOVER)
        Me.Frame.Controls.Add(Me.OptionDOC)
        Me.Frame.Controls.Add(Me.OptionSEND)
        Me.Frame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.Location = New System.Drawing.Point(16, 8)
        Me.Frame.Name = "Frame"
        Me.Frame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame.Size = New System.Drawing.Size(129, 337)
        Me.Frame.TabIndex = 0
        Me.Frame.TabStop = False
        '
        'OptionOTHERS
        '
        Me.OptionOTHERS.Appearance = System.Windows.Forms.Appearance.Button
        Me.OptionOTHERS.BackColor = System.Drawing.SystemColors.Control
        Me.OptionOTHERS.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionOTHERS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionOTHERS.Location = New System.Drawing.Point(8, 208)
        Me.OptionOTHERS.Name = "OptionOTHERS"
        Me.OptionOTHERS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionOTHERS.Size = New System.Drawing.Size(113, 41)
        Me.OptionOTHERS.TabIndex = 80
        Me.OptionOTHERS.TabStop = True
        Me.OptionOTHERS.Text = "その他指定(&5)"
        Me.OptionOTHERS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionUSER
        '
        Me.OptionUSER.Appearance = System.Windows.Forms.Appearance.Button
        Me.OptionUSER.BackColor = System.Drawing.SystemColors.Control
        Me.OptionUSER.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionUSER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionUSER.Location = New System.Drawing.Point(8, 160)
        Me.OptionUSER.Name = "OptionUSER"
        Me.OptionUSER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionUSER.Size = New System.Drawing.Size(113, 41)
        Me.OptionUSER.TabIndex = 79
        Me.OptionUSER.TabStop = True
        Me.OptionUSER.Text = "発信元情報(&U)"
        Me.OptionUSER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionCOVER
        '
        Me.OptionCOVER.Appearance = System.Windows.Forms.Appearance.Button
        Me.OptionCOVER.BackColor = System.Drawing.SystemColors.Control
        Me.OptionCOVER.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCOVER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCOVER.Location = New System.Drawing.Point(8, 112)
        Me.OptionCOVER.Name = "OptionCOVER"
        Me.OptionCOVER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCOVER.Size = New System.Drawing.Size(113, 41)
        Me.OptionCOVER.TabIndex = 78
        Me.OptionCOVER.TabStop = True
        Me.OptionCOVER.Text = "送付状(&C)"
        Me.OptionCOVER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionDOC
        '
        Me.OptionDOC.Appearance = System.Windows.Forms.Appearance.Button
        Me.OptionDOC.BackColor = System.Drawing.SystemColors.Control
        Me.OptionDOC.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionDOC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionDOC.Location = New System.Drawing.Point(8, 64)
        Me.OptionDOC.Name = "OptionDOC"
        Me.OptionDOC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionDOC.Size = New System.Drawing.Size(113, 41)
        Me.OptionDOC.TabIndex = 77
        Me.OptionDOC.TabStop = True
        Me.OptionDOC.Text = "原稿(&D)"
        Me.OptionDOC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionSEND
        '
        Me.OptionSEND.Appearance = System.Windows.Forms.Appearance.Button
        Me.OptionSEND.BackColor = System.Drawing.SystemColors.Control
        Me.OptionSEND.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionSEND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionSEND.Location = New System.Drawing.Point(8, 16)
        Me.OptionSEND.Name = "OptionSEND"
        Me.OptionSEND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionSEND.Size = New System.Drawing.Size(113, 41)
        Me.OptionSEND.TabIndex = 76
        Me.OptionSEND.TabStop = True
        Me.OptionSEND.Text = "相手先(&S)"
        Me.OptionSEND.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SFCSSendFax1
        '
        Me.SFCSSendFax1.Enabled = True
        Me.SFCSSendFax1.Location = New System.Drawing.Point(176, 392)
        Me.SFCSSendFax1.Name = "SFCSSendFax1"
        Me.SFCSSendFax1.OcxState = CType(resources.GetObject("SFCSSendFax1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SFCSSendFax1.Size = New System.Drawing.Size(25, 25)
        Me.SFCSSendFax1.TabIndex = 55
        '
        'SFCSEnv1
        '
        Me.SFCSEnv1.Enabled = True
        Me.SFCSEnv1.Location = New System.Drawing.Point(144, 392)
        Me.SFCSEnv1.Name = "SFCSEnv1"
        Me.SFCSEnv1.OcxState = CType(resources.GetObject("SFCSEnv1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SFCSEnv1.Size = New System.Drawing.Size(25, 25)
        Me.SFCSEnv1.TabIndex = 56
        '
        '_Line2_0
        '
        Me._Line2_0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Line2.SetIndex(Me._Line2_0, CType(0, Short))
        Me._Line2_0.Location = New System.Drawing.Point(16, 353)
        Me._Line2_0.Name = "_Line2_0"
        Me._Line2_0.Size = New System.Drawing.Size(560, 1)
        Me._Line2_0.TabIndex = 57
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Line1.SetIndex(Me._Line1_0, CType(0, Short))
        Me._Line1_0.Location = New System.Drawing.Point(16, 352)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(560, 1)
        Me._Line1_0.TabIndex = 58
        '
        'SendFax
        '
        Me.AcceptButton = Me.CommandOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.CommandCancel
        Me.ClientSize = New System.Drawing.Size(586, 424)
        Me.Controls.Add(Me.FrameOTHERS)
        Me.Controls.Add(Me.FrameUSER)
        Me.Controls.Add(Me.FrameCOVER)
        Me.Controls.Add(Me.FrameDOC)
        Me.Controls.Add(Me.CommandCancel)
        Me.Controls.Add(Me.CommandOK)
        Me.Controls.Add(Me.FrameSEND)
        Me.Controls.Add(Me.Frame)
        Me.Controls.Add(Me.SFCSSendFax1)
        Me.Controls.Add(Me.SFCSEnv1)
        Me.Controls.Add(Me._Line2_0)
        Me.Controls.Add(Me._Line1_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SendFax"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = s_cstTITLE
        Me.FrameOTHERS.ResumeLayout(False)
        Me.FrameO_CHOICETIME.ResumeLayout(False)
        Me.FrameUSER.ResumeLayout(False)
        Me.FrameCOVER.ResumeLayout(False)
        Me.FrameDOC.ResumeLayout(False)
        Me.FrameSEND.ResumeLayout(False)
        Me.Picture1.ResumeLayout(False)
        Me.Frame.ResumeLayout(False)
        CType(Me.SFCSSendFax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFCSEnv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Line2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
