Partial Friend Class frmEtherPal
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

	Public WithEvents IpAddTextPLC As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents PLCCOmComb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents PLCDvsetBtn As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents PLCdvComb As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents PLCdvNoHEXText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents PLCdvNoText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents SbNtMskText As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
