Partial Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents _lblInPort_12 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_13 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_14 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_15 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_16 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_17 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_18 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_19 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_20 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_21 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_22 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_23 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_24 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_25 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_26 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_27 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_28 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_29 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_30 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_31 As System.Windows.Forms.Label
    Public WithEvents _lblInPort_32 As System.Windows.Forms.Label
    Public WithEvents _Label15_0 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents _Label15_2 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents EMjSelLb As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label24 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents SType As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents UnSTOfChk As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents lblInPort As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblRsg2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblUID As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
