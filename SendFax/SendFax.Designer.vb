Partial Friend Class SendFax
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents Line1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Line2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ComboC_FONTNAME As System.Windows.Forms.ComboBox
	Public WithEvents ComboC_FONTSIZE As System.Windows.Forms.ComboBox
	Public WithEvents LabelC_FONTNAME As System.Windows.Forms.Label
	Public WithEvents LabelC_FONTSIZE As System.Windows.Forms.Label
#End Region
End Class
