Partial Class frmMon
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.FileOpnBtn = New System.Windows.Forms.Button
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me._UnSTOfChk_7 = New System.Windows.Forms.CheckBox
		Me._UnSTOfChk_1 = New System.Windows.Forms.CheckBox
		Me._UnSTOfChk_0 = New System.Windows.Forms.CheckBox
		Me.UnitSTTx = New System.Windows.Forms.TextBox
		Me.TolFlcansBtn = New System.Windows.Forms.Button
		Me._UnSTOfChk_6 = New System.Windows.Forms.CheckBox
		Me._UnSTOfChk_5 = New System.Windows.Forms.CheckBox
		Me._UnSTOfChk_4 = New System.Windows.Forms.CheckBox
		Me._UnSTOfChk_3 = New System.Windows.Forms.CheckBox
		Me.TolPalRdBtn = New System.Windows.Forms.Button
		Me.TolConeBtn = New System.Windows.Forms.Button
		Me.Btn_FileWrite = New System.Windows.Forms.Button
		Me.FileText = New System.Windows.Forms.TextBox
		Me.FileRBtn = New System.Windows.Forms.Button
		Me.EmDspBtn = New System.Windows.Forms.Button
		Me.cmdToolPref = New System.Windows.Forms.Button
		Me.EthSecPBtn = New System.Windows.Forms.Button
		Me.ToLnDmonPal = New System.Windows.Forms.Button
		Me.tmrRcvTimeout = New System.Windows.Forms.Timer(Me.components)
		Me.Com1 = New AxMSCommLib.AxMSComm
		Me.tmrRedrawMon = New System.Windows.Forms.Timer(Me.components)
		Me.Button_Mon = New System.Windows.Forms.Button
		Me.ToLPalBtn = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.DspTpComb = New System.Windows.Forms.ComboBox
		Me._IoBtUTx_0 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_1 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_2 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_3 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_4 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_5 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_6 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_7 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_8 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_9 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_10 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_11 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_12 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_13 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_14 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_15 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_16 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_17 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_18 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_19 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_20 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_21 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_22 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_23 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_24 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_25 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_26 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_27 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_28 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_29 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_30 = New System.Windows.Forms.TextBox
		Me._IoBtUTx_31 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_0 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_1 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_2 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_3 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_4 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_5 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_6 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_7 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_8 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_9 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_10 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_11 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_12 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_13 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_14 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_15 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_16 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_17 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_18 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_19 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_20 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_21 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_22 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_23 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_24 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_25 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_26 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_27 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_28 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_29 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_30 = New System.Windows.Forms.TextBox
		Me._IoBtDTx_31 = New System.Windows.Forms.TextBox
		Me.VScroll1 = New System.Windows.Forms.VScrollBar
		Me.SlbPaBtn = New System.Windows.Forms.Button
		Me.TolDrvlbl = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label_CommStatus = New System.Windows.Forms.Label
		Me.Image3 = New System.Windows.Forms.PictureBox
		Me.Label_BlindSlaveSetting = New System.Windows.Forms.Label
		Me.LabelEthernetProtocol = New System.Windows.Forms.Label
		Me.MonSlbErLbl = New System.Windows.Forms.Label
		Me.Label_BlindPortUnder = New System.Windows.Forms.Label
		Me._Label24_1 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me._Label24_0 = New System.Windows.Forms.Label
		Me._Label14_17 = New System.Windows.Forms.Label
		Me._Label14_16 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.LblTMout = New System.Windows.Forms.Label
		Me._Label5_2 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.LblTolType = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me.LblIPportPLC = New System.Windows.Forms.Label
		Me.LblIPaddPLC = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label15_3 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me.LblIPportTol = New System.Windows.Forms.Label
		Me.LblIPaddTol = New System.Windows.Forms.Label
		Me.LblSbNtMsk = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.ToLPalLb = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me._lblRsg2_31 = New System.Windows.Forms.Label
		Me._EMjSelLb_31 = New System.Windows.Forms.Label
		Me._SType_31 = New System.Windows.Forms.Label
		Me._lblRsg2_30 = New System.Windows.Forms.Label
		Me._EMjSelLb_30 = New System.Windows.Forms.Label
		Me._SType_30 = New System.Windows.Forms.Label
		Me._lblRsg2_29 = New System.Windows.Forms.Label
		Me._EMjSelLb_29 = New System.Windows.Forms.Label
		Me._SType_29 = New System.Windows.Forms.Label
		Me._lblRsg2_28 = New System.Windows.Forms.Label
		Me._EMjSelLb_28 = New System.Windows.Forms.Label
		Me._SType_28 = New System.Windows.Forms.Label
		Me._lblRsg2_27 = New System.Windows.Forms.Label
		Me._EMjSelLb_27 = New System.Windows.Forms.Label
		Me._SType_27 = New System.Windows.Forms.Label
		Me._lblRsg2_26 = New System.Windows.Forms.Label
		Me._EMjSelLb_26 = New System.Windows.Forms.Label
		Me._SType_26 = New System.Windows.Forms.Label
		Me._lblRsg2_25 = New System.Windows.Forms.Label
		Me._EMjSelLb_25 = New System.Windows.Forms.Label
		Me._SType_25 = New System.Windows.Forms.Label
		Me._lblRsg2_24 = New System.Windows.Forms.Label
		Me._EMjSelLb_24 = New System.Windows.Forms.Label
		Me._SType_24 = New System.Windows.Forms.Label
		Me._lblRsg2_23 = New System.Windows.Forms.Label
		Me._EMjSelLb_23 = New System.Windows.Forms.Label
		Me._SType_23 = New System.Windows.Forms.Label
		Me._lblRsg2_22 = New System.Windows.Forms.Label
		Me._EMjSelLb_22 = New System.Windows.Forms.Label
		Me._SType_22 = New System.Windows.Forms.Label
		Me._lblRsg2_21 = New System.Windows.Forms.Label
		Me._EMjSelLb_21 = New System.Windows.Forms.Label
		Me._SType_21 = New System.Windows.Forms.Label
		Me._lblRsg2_20 = New System.Windows.Forms.Label
		Me._EMjSelLb_20 = New System.Windows.Forms.Label
		Me._SType_20 = New System.Windows.Forms.Label
		Me._lblRsg2_19 = New System.Windows.Forms.Label
		Me._EMjSelLb_19 = New System.Windows.Forms.Label
		Me._SType_19 = New System.Windows.Forms.Label
		Me._lblRsg2_18 = New System.Windows.Forms.Label
		Me._EMjSelLb_18 = New System.Windows.Forms.Label
		Me._SType_18 = New System.Windows.Forms.Label
		Me._lblRsg2_17 = New System.Windows.Forms.Label
		Me._EMjSelLb_17 = New System.Windows.Forms.Label
		Me._SType_17 = New System.Windows.Forms.Label
		Me._lblRsg2_16 = New System.Windows.Forms.Label
		Me._EMjSelLb_16 = New System.Windows.Forms.Label
		Me._SType_16 = New System.Windows.Forms.Label
		Me._lblRsg2_15 = New System.Windows.Forms.Label
		Me._EMjSelLb_15 = New System.Windows.Forms.Label
		Me._SType_15 = New System.Windows.Forms.Label
		Me._lblRsg2_14 = New System.Windows.Forms.Label
		Me._EMjSelLb_14 = New System.Windows.Forms.Label
		Me._SType_14 = New System.Windows.Forms.Label
		Me._lblRsg2_13 = New System.Windows.Forms.Label
		Me._EMjSelLb_13 = New System.Windows.Forms.Label
		Me._SType_13 = New System.Windows.Forms.Label
		Me._lblRsg2_12 = New System.Windows.Forms.Label
		Me._EMjSelLb_12 = New System.Windows.Forms.Label
		Me._SType_12 = New System.Windows.Forms.Label
		Me._lblRsg2_11 = New System.Windows.Forms.Label
		Me._EMjSelLb_11 = New System.Windows.Forms.Label
		Me._SType_11 = New System.Windows.Forms.Label
		Me._lblRsg2_10 = New System.Windows.Forms.Label
		Me._EMjSelLb_10 = New System.Windows.Forms.Label
		Me._SType_10 = New System.Windows.Forms.Label
		Me._lblRsg2_9 = New System.Windows.Forms.Label
		Me._EMjSelLb_9 = New System.Windows.Forms.Label
		Me._SType_9 = New System.Windows.Forms.Label
		Me._lblRsg2_8 = New System.Windows.Forms.Label
		Me._EMjSelLb_8 = New System.Windows.Forms.Label
		Me._SType_8 = New System.Windows.Forms.Label
		Me._lblRsg2_7 = New System.Windows.Forms.Label
		Me._EMjSelLb_7 = New System.Windows.Forms.Label
		Me._SType_7 = New System.Windows.Forms.Label
		Me._lblRsg2_6 = New System.Windows.Forms.Label
		Me._EMjSelLb_6 = New System.Windows.Forms.Label
		Me._SType_6 = New System.Windows.Forms.Label
		Me._lblRsg2_5 = New System.Windows.Forms.Label
		Me._EMjSelLb_5 = New System.Windows.Forms.Label
		Me._SType_5 = New System.Windows.Forms.Label
		Me._lblRsg2_4 = New System.Windows.Forms.Label
		Me._EMjSelLb_4 = New System.Windows.Forms.Label
		Me._SType_4 = New System.Windows.Forms.Label
		Me._lblRsg2_3 = New System.Windows.Forms.Label
		Me._EMjSelLb_3 = New System.Windows.Forms.Label
		Me._SType_3 = New System.Windows.Forms.Label
		Me._lblRsg2_2 = New System.Windows.Forms.Label
		Me._EMjSelLb_2 = New System.Windows.Forms.Label
		Me._SType_2 = New System.Windows.Forms.Label
		Me._lblRsg2_1 = New System.Windows.Forms.Label
		Me._EMjSelLb_1 = New System.Windows.Forms.Label
		Me._SType_1 = New System.Windows.Forms.Label
		Me._lblRsg2_0 = New System.Windows.Forms.Label
		Me._EMjSelLb_0 = New System.Windows.Forms.Label
		Me._SType_0 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.lblLineEst = New System.Windows.Forms.Label
		Me.lblMode = New System.Windows.Forms.Label
		Me.lblGrID = New System.Windows.Forms.Label
		Me._Label14_15 = New System.Windows.Forms.Label
		Me._Label14_14 = New System.Windows.Forms.Label
		Me._Label14_13 = New System.Windows.Forms.Label
		Me._Label14_12 = New System.Windows.Forms.Label
		Me._Label14_11 = New System.Windows.Forms.Label
		Me._Label14_10 = New System.Windows.Forms.Label
		Me._Label14_9 = New System.Windows.Forms.Label
		Me._Label14_8 = New System.Windows.Forms.Label
		Me._Label14_7 = New System.Windows.Forms.Label
		Me._Label14_6 = New System.Windows.Forms.Label
		Me._Label14_5 = New System.Windows.Forms.Label
		Me._Label14_4 = New System.Windows.Forms.Label
		Me._Label14_3 = New System.Windows.Forms.Label
		Me._Label14_2 = New System.Windows.Forms.Label
		Me._Label14_1 = New System.Windows.Forms.Label
		Me._Label14_0 = New System.Windows.Forms.Label
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.lblInTitle = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me.lblSoftVer = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.EthSecPLb = New System.Windows.Forms.Label
		Me._lblUID_31 = New System.Windows.Forms.Label
		Me._lblUID_30 = New System.Windows.Forms.Label
		Me._lblUID_29 = New System.Windows.Forms.Label
		Me._lblUID_28 = New System.Windows.Forms.Label
		Me._lblUID_27 = New System.Windows.Forms.Label
		Me._lblUID_26 = New System.Windows.Forms.Label
		Me._lblUID_25 = New System.Windows.Forms.Label
		Me._lblUID_24 = New System.Windows.Forms.Label
		Me._lblUID_23 = New System.Windows.Forms.Label
		Me._lblUID_22 = New System.Windows.Forms.Label
		Me._lblUID_21 = New System.Windows.Forms.Label
		Me._lblUID_20 = New System.Windows.Forms.Label
		Me._lblUID_19 = New System.Windows.Forms.Label
		Me._lblUID_18 = New System.Windows.Forms.Label
		Me._lblUID_17 = New System.Windows.Forms.Label
		Me._lblUID_16 = New System.Windows.Forms.Label
		Me._lblUID_15 = New System.Windows.Forms.Label
		Me._lblUID_14 = New System.Windows.Forms.Label
		Me._lblUID_13 = New System.Windows.Forms.Label
		Me._lblUID_12 = New System.Windows.Forms.Label
		Me._lblUID_11 = New System.Windows.Forms.Label
		Me._lblUID_10 = New System.Windows.Forms.Label
		Me._lblUID_9 = New System.Windows.Forms.Label
		Me._lblUID_8 = New System.Windows.Forms.Label
		Me._lblUID_7 = New System.Windows.Forms.Label
		Me._lblUID_6 = New System.Windows.Forms.Label
		Me._lblUID_5 = New System.Windows.Forms.Label
		Me._lblUID_4 = New System.Windows.Forms.Label
		Me._lblUID_3 = New System.Windows.Forms.Label
		Me._lblUID_2 = New System.Windows.Forms.Label
		Me._lblUID_1 = New System.Windows.Forms.Label
		Me._lblUID_0 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.lblTxINTV = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me._lblInPort_1 = New System.Windows.Forms.Label
		Me._lblInPort_2 = New System.Windows.Forms.Label
		Me._lblInPort_3 = New System.Windows.Forms.Label
		Me._lblInPort_4 = New System.Windows.Forms.Label
		Me._lblInPort_5 = New System.Windows.Forms.Label
		Me._lblInPort_6 = New System.Windows.Forms.Label
		Me._lblInPort_7 = New System.Windows.Forms.Label
		Me._lblInPort_8 = New System.Windows.Forms.Label
		Me._lblInPort_9 = New System.Windows.Forms.Label
		Me._lblInPort_10 = New System.Windows.Forms.Label
		Me._lblInPort_11 = New System.Windows.Forms.Label
		Me._lblInPort_12 = New System.Windows.Forms.Label
		Me._lblInPort_13 = New System.Windows.Forms.Label
		Me._lblInPort_14 = New System.Windows.Forms.Label
		Me._lblInPort_15 = New System.Windows.Forms.Label
		Me._lblInPort_16 = New System.Windows.Forms.Label
		Me._lblInPort_17 = New System.Windows.Forms.Label
		Me._lblInPort_18 = New System.Windows.Forms.Label
		Me._lblInPort_19 = New System.Windows.Forms.Label
		Me._lblInPort_20 = New System.Windows.Forms.Label
		Me._lblInPort_21 = New System.Windows.Forms.Label
		Me._lblInPort_22 = New System.Windows.Forms.Label
		Me._lblInPort_23 = New System.Windows.Forms.Label
		Me._lblInPort_24 = New System.Windows.Forms.Label
		Me._lblInPort_25 = New System.Windows.Forms.Label
		Me._lblInPort_26 = New System.Windows.Forms.Label
		Me._lblInPort_27 = New System.Windows.Forms.Label
		Me._lblInPort_28 = New System.Windows.Forms.Label
		Me._lblInPort_29 = New System.Windows.Forms.Label
		Me._lblInPort_30 = New System.Windows.Forms.Label
		Me._lblInPort_31 = New System.Windows.Forms.Label
		Me._lblInPort_32 = New System.Windows.Forms.Label
		Me._Label15_0 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me._Label15_2 = New System.Windows.Forms.Label
		Me._Label15_1 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.EMjSelLb = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label24 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.SType = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.UnSTOfChk = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
		Me.lblInPort = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblRsg2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblUID = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.PictureBox_Label_CenterLine_1 = New System.Windows.Forms.PictureBox()
		Me.PictureBox_Label_CenterLine_2 = New System.Windows.Forms.PictureBox()
		Me.PictureBox_Label_CenterLine_4 = New System.Windows.Forms.PictureBox()
		Me.PictureBox_Label_CenterLine_3 = New System.Windows.Forms.PictureBox()
		Me.IOPLED15 = New System.Windows.Forms.PictureBox()
		Me.PictureBox_CommStatus = New System.Windows.Forms.PictureBox()
		Me.IOPLED9 = New System.Windows.Forms.PictureBox()
		Me.IOPLED8 = New System.Windows.Forms.PictureBox()
		Me.IOPLED7 = New System.Windows.Forms.PictureBox()
		Me.IOPLED6 = New System.Windows.Forms.PictureBox()
		Me.IOPLED5 = New System.Windows.Forms.PictureBox()
		Me.IOPLED4 = New System.Windows.Forms.PictureBox()
		Me.IOPLED3 = New System.Windows.Forms.PictureBox()
		Me.IOPLED2 = New System.Windows.Forms.PictureBox()
		Me.IOPLED1 = New System.Windows.Forms.PictureBox()
		Me.IOPLED0 = New System.Windows.Forms.PictureBox()
		Me.IOPLED14 = New System.Windows.Forms.PictureBox()
		Me.IOPLED13 = New System.Windows.Forms.PictureBox()
		Me.IOPLED12 = New System.Windows.Forms.PictureBox()
		Me.IOPLED11 = New System.Windows.Forms.PictureBox()
		Me.IOPLED10 = New System.Windows.Forms.PictureBox()
		Me.IOPLED31 = New System.Windows.Forms.PictureBox()
		Me.IOPLED30 = New System.Windows.Forms.PictureBox()
		Me.IOPLED29 = New System.Windows.Forms.PictureBox()
		Me.IOPLED28 = New System.Windows.Forms.PictureBox()
		Me.IOPLED27 = New System.Windows.Forms.PictureBox()
		Me.IOPLED26 = New System.Windows.Forms.PictureBox()
		Me.IOPLED25 = New System.Windows.Forms.PictureBox()
		Me.IOPLED24 = New System.Windows.Forms.PictureBox()
		Me.IOPLED23 = New System.Windows.Forms.PictureBox()
		Me.IOPLED22 = New System.Windows.Forms.PictureBox()
		Me.IOPLED21 = New System.Windows.Forms.PictureBox()
		Me.IOPLED20 = New System.Windows.Forms.PictureBox()
		Me.IOPLED19 = New System.Windows.Forms.PictureBox()
		Me.IOPLED18 = New System.Windows.Forms.PictureBox()
		Me.IOPLED17 = New System.Windows.Forms.PictureBox()
		Me.IOPLED16 = New System.Windows.Forms.PictureBox()
		Me.IOPLED63 = New System.Windows.Forms.PictureBox()
		Me.IOPLED62 = New System.Windows.Forms.PictureBox()
		Me.IOPLED61 = New System.Windows.Forms.PictureBox()
		Me.IOPLED60 = New System.Windows.Forms.PictureBox()
		Me.IOPLED59 = New System.Windows.Forms.PictureBox()
		Me.IOPLED58 = New System.Windows.Forms.PictureBox()
		Me.IOPLED57 = New System.Windows.Forms.PictureBox()
		Me.IOPLED56 = New System.Windows.Forms.PictureBox()
		Me.IOPLED55 = New System.Windows.Forms.PictureBox()
		Me.IOPLED54 = New System.Windows.Forms.PictureBox()
		Me.IOPLED53 = New System.Windows.Forms.PictureBox()
		Me.IOPLED52 = New System.Windows.Forms.PictureBox()
		Me.IOPLED51 = New System.Windows.Forms.PictureBox()
		Me.IOPLED50 = New System.Windows.Forms.PictureBox()
		Me.IOPLED49 = New System.Windows.Forms.PictureBox()
		Me.IOPLED48 = New System.Windows.Forms.PictureBox()
		Me.IOPLED47 = New System.Windows.Forms.PictureBox()
		Me.IOPLED46 = New System.Windows.Forms.PictureBox()
		Me.IOPLED45 = New System.Windows.Forms.PictureBox()
		Me.IOPLED44 = New System.Windows.Forms.PictureBox()
		Me.IOPLED43 = New System.Windows.Forms.PictureBox()
		Me.IOPLED42 = New System.Windows.Forms.PictureBox()
		Me.IOPLED41 = New System.Windows.Forms.PictureBox()
		Me.IOPLED40 = New System.Windows.Forms.PictureBox()
		Me.IOPLED39 = New System.Windows.Forms.PictureBox()
		Me.IOPLED38 = New System.Windows.Forms.PictureBox()
		Me.IOPLED37 = New System.Windows.Forms.PictureBox()
		Me.IOPLED36 = New System.Windows.Forms.PictureBox()
		Me.IOPLED35 = New System.Windows.Forms.PictureBox()
		Me.IOPLED34 = New System.Windows.Forms.PictureBox()
		Me.IOPLED33 = New System.Windows.Forms.PictureBox()
		Me.IOPLED32 = New System.Windows.Forms.PictureBox()
		Me.IOPLED79 = New System.Windows.Forms.PictureBox()
		Me.IOPLED78 = New System.Windows.Forms.PictureBox()
		Me.IOPLED77 = New System.Windows.Forms.PictureBox()
		Me.IOPLED76 = New System.Windows.Forms.PictureBox()
		Me.IOPLED75 = New System.Windows.Forms.PictureBox()
		Me.IOPLED74 = New System.Windows.Forms.PictureBox()
		Me.IOPLED73 = New System.Windows.Forms.PictureBox()
		Me.IOPLED72 = New System.Windows.Forms.PictureBox()
		Me.IOPLED71 = New System.Windows.Forms.PictureBox()
		Me.IOPLED70 = New System.Windows.Forms.PictureBox()
		Me.IOPLED69 = New System.Windows.Forms.PictureBox()
		Me.IOPLED68 = New System.Windows.Forms.PictureBox()
		Me.IOPLED67 = New System.Windows.Forms.PictureBox()
		Me.IOPLED66 = New System.Windows.Forms.PictureBox()
		Me.IOPLED65 = New System.Windows.Forms.PictureBox()
		Me.IOPLED64 = New System.Windows.Forms.PictureBox()
		Me.IOPLED95 = New System.Windows.Forms.PictureBox()
		Me.IOPLED94 = New System.Windows.Forms.PictureBox()
		Me.IOPLED93 = New System.Windows.Forms.PictureBox()
		Me.IOPLED92 = New System.Windows.Forms.PictureBox()
		Me.IOPLED91 = New System.Windows.Forms.PictureBox()
		Me.IOPLED90 = New System.Windows.Forms.PictureBox()
		Me.IOPLED89 = New System.Windows.Forms.PictureBox()
		Me.IOPLED88 = New System.Windows.Forms.PictureBox()
		Me.IOPLED87 = New System.Windows.Forms.PictureBox()
		Me.IOPLED86 = New System.Windows.Forms.PictureBox()
		Me.IOPLED85 = New System.Windows.Forms.PictureBox()
		Me.IOPLED84 = New System.Windows.Forms.PictureBox()
		Me.IOPLED83 = New System.Windows.Forms.PictureBox()
		Me.IOPLED82 = New System.Windows.Forms.PictureBox()
		Me.IOPLED81 = New System.Windows.Forms.PictureBox()
		Me.IOPLED80 = New System.Windows.Forms.PictureBox()
		Me.IOPLED111 = New System.Windows.Forms.PictureBox()
		Me.IOPLED110 = New System.Windows.Forms.PictureBox()
		Me.IOPLED109 = New System.Windows.Forms.PictureBox()
		Me.IOPLED108 = New System.Windows.Forms.PictureBox()
		Me.IOPLED107 = New System.Windows.Forms.PictureBox()
		Me.IOPLED106 = New System.Windows.Forms.PictureBox()
		Me.IOPLED105 = New System.Windows.Forms.PictureBox()
		Me.IOPLED104 = New System.Windows.Forms.PictureBox()
		Me.IOPLED103 = New System.Windows.Forms.PictureBox()
		Me.IOPLED102 = New System.Windows.Forms.PictureBox()
		Me.IOPLED101 = New System.Windows.Forms.PictureBox()
		Me.IOPLED100 = New System.Windows.Forms.PictureBox()
		Me.IOPLED99 = New System.Windows.Forms.PictureBox()
		Me.IOPLED98 = New System.Windows.Forms.PictureBox()
		Me.IOPLED97 = New System.Windows.Forms.PictureBox()
		Me.IOPLED96 = New System.Windows.Forms.PictureBox()
		Me.IOPLED127 = New System.Windows.Forms.PictureBox()
		Me.IOPLED126 = New System.Windows.Forms.PictureBox()
		Me.IOPLED125 = New System.Windows.Forms.PictureBox()
		Me.IOPLED124 = New System.Windows.Forms.PictureBox()
		Me.IOPLED123 = New System.Windows.Forms.PictureBox()
		Me.IOPLED122 = New System.Windows.Forms.PictureBox()
		Me.IOPLED121 = New System.Windows.Forms.PictureBox()
		Me.IOPLED120 = New System.Windows.Forms.PictureBox()
		Me.IOPLED119 = New System.Windows.Forms.PictureBox()
		Me.IOPLED118 = New System.Windows.Forms.PictureBox()
		Me.IOPLED117 = New System.Windows.Forms.PictureBox()
		Me.IOPLED116 = New System.Windows.Forms.PictureBox()
		Me.IOPLED115 = New System.Windows.Forms.PictureBox()
		Me.IOPLED114 = New System.Windows.Forms.PictureBox()
		Me.IOPLED113 = New System.Windows.Forms.PictureBox()
		Me.IOPLED112 = New System.Windows.Forms.PictureBox()
		Me.IOPLED191 = New System.Windows.Forms.PictureBox()
		Me.IOPLED190 = New System.Windows.Forms.PictureBox()
		Me.IOPLED189 = New System.Windows.Forms.PictureBox()
		Me.IOPLED188 = New System.Windows.Forms.PictureBox()
		Me.IOPLED187 = New System.Windows.Forms.PictureBox()
		Me.IOPLED186 = New System.Windows.Forms.PictureBox()
		Me.IOPLED185 = New System.Windows.Forms.PictureBox()
		Me.IOPLED184 = New System.Windows.Forms.PictureBox()
		Me.IOPLED183 = New System.Windows.Forms.PictureBox()
		Me.IOPLED182 = New System.Windows.Forms.PictureBox()
		Me.IOPLED181 = New System.Windows.Forms.PictureBox()
		Me.IOPLED180 = New System.Windows.Forms.PictureBox()
		Me.IOPLED179 = New System.Windows.Forms.PictureBox()
		Me.IOPLED178 = New System.Windows.Forms.PictureBox()
		Me.IOPLED177 = New System.Windows.Forms.PictureBox()
		Me.IOPLED176 = New System.Windows.Forms.PictureBox()
		Me.IOPLED175 = New System.Windows.Forms.PictureBox()
		Me.IOPLED174 = New System.Windows.Forms.PictureBox()
		Me.IOPLED173 = New System.Windows.Forms.PictureBox()
		Me.IOPLED172 = New System.Windows.Forms.PictureBox()
		Me.IOPLED171 = New System.Windows.Forms.PictureBox()
		Me.IOPLED170 = New System.Windows.Forms.PictureBox()
		Me.IOPLED169 = New System.Windows.Forms.PictureBox()
		Me.IOPLED168 = New System.Windows.Forms.PictureBox()
		Me.IOPLED167 = New System.Windows.Forms.PictureBox()
		Me.IOPLED166 = New System.Windows.Forms.PictureBox()
		Me.IOPLED165 = New System.Windows.Forms.PictureBox()
		Me.IOPLED164 = New System.Windows.Forms.PictureBox()
		Me.IOPLED163 = New System.Windows.Forms.PictureBox()
		Me.IOPLED162 = New System.Windows.Forms.PictureBox()
		Me.IOPLED161 = New System.Windows.Forms.PictureBox()
		Me.IOPLED160 = New System.Windows.Forms.PictureBox()
		Me.IOPLED159 = New System.Windows.Forms.PictureBox()
		Me.IOPLED158 = New System.Windows.Forms.PictureBox()
		Me.IOPLED157 = New System.Windows.Forms.PictureBox()
		Me.IOPLED156 = New System.Windows.Forms.PictureBox()
		Me.IOPLED155 = New System.Windows.Forms.PictureBox()
		Me.IOPLED154 = New System.Windows.Forms.PictureBox()
		Me.IOPLED153 = New System.Windows.Forms.PictureBox()
		Me.IOPLED152 = New System.Windows.Forms.PictureBox()
		Me.IOPLED151 = New System.Windows.Forms.PictureBox()
		Me.IOPLED150 = New System.Windows.Forms.PictureBox()
		Me.IOPLED149 = New System.Windows.Forms.PictureBox()
		Me.IOPLED148 = New System.Windows.Forms.PictureBox()
		Me.IOPLED147 = New System.Windows.Forms.PictureBox()
		Me.IOPLED145 = New System.Windows.Forms.PictureBox()
		Me.IOPLED144 = New System.Windows.Forms.PictureBox()
		Me.IOPLED143 = New System.Windows.Forms.PictureBox()
		Me.IOPLED142 = New System.Windows.Forms.PictureBox()
		Me.IOPLED141 = New System.Windows.Forms.PictureBox()
		Me.IOPLED140 = New System.Windows.Forms.PictureBox()
		Me.IOPLED139 = New System.Windows.Forms.PictureBox()
		Me.IOPLED138 = New System.Windows.Forms.PictureBox()
		Me.IOPLED137 = New System.Windows.Forms.PictureBox()
		Me.IOPLED136 = New System.Windows.Forms.PictureBox()
		Me.IOPLED135 = New System.Windows.Forms.PictureBox()
		Me.IOPLED134 = New System.Windows.Forms.PictureBox()
		Me.IOPLED133 = New System.Windows.Forms.PictureBox()
		Me.IOPLED132 = New System.Windows.Forms.PictureBox()
		Me.IOPLED131 = New System.Windows.Forms.PictureBox()
		Me.IOPLED130 = New System.Windows.Forms.PictureBox()
		Me.IOPLED129 = New System.Windows.Forms.PictureBox()
		Me.IOPLED128 = New System.Windows.Forms.PictureBox()
		Me.IOPLED146 = New System.Windows.Forms.PictureBox()
		Me.IOPLED255 = New System.Windows.Forms.PictureBox()
		Me.IOPLED254 = New System.Windows.Forms.PictureBox()
		Me.IOPLED253 = New System.Windows.Forms.PictureBox()
		Me.IOPLED252 = New System.Windows.Forms.PictureBox()
		Me.IOPLED251 = New System.Windows.Forms.PictureBox()
		Me.IOPLED250 = New System.Windows.Forms.PictureBox()
		Me.IOPLED249 = New System.Windows.Forms.PictureBox()
		Me.IOPLED248 = New System.Windows.Forms.PictureBox()
		Me.IOPLED247 = New System.Windows.Forms.PictureBox()
		Me.IOPLED246 = New System.Windows.Forms.PictureBox()
		Me.IOPLED245 = New System.Windows.Forms.PictureBox()
		Me.IOPLED244 = New System.Windows.Forms.PictureBox()
		Me.IOPLED243 = New System.Windows.Forms.PictureBox()
		Me.IOPLED242 = New System.Windows.Forms.PictureBox()
		Me.IOPLED241 = New System.Windows.Forms.PictureBox()
		Me.IOPLED240 = New System.Windows.Forms.PictureBox()
		Me.IOPLED239 = New System.Windows.Forms.PictureBox()
		Me.IOPLED238 = New System.Windows.Forms.PictureBox()
		Me.IOPLED237 = New System.Windows.Forms.PictureBox()
		Me.IOPLED236 = New System.Windows.Forms.PictureBox()
		Me.IOPLED235 = New System.Windows.Forms.PictureBox()
		Me.IOPLED234 = New System.Windows.Forms.PictureBox()
		Me.IOPLED233 = New System.Windows.Forms.PictureBox()
		Me.IOPLED232 = New System.Windows.Forms.PictureBox()
		Me.IOPLED231 = New System.Windows.Forms.PictureBox()
		Me.IOPLED230 = New System.Windows.Forms.PictureBox()
		Me.IOPLED229 = New System.Windows.Forms.PictureBox()
		Me.IOPLED228 = New System.Windows.Forms.PictureBox()
		Me.IOPLED227 = New System.Windows.Forms.PictureBox()
		Me.IOPLED226 = New System.Windows.Forms.PictureBox()
		Me.IOPLED225 = New System.Windows.Forms.PictureBox()
		Me.IOPLED224 = New System.Windows.Forms.PictureBox()
		Me.IOPLED223 = New System.Windows.Forms.PictureBox()
		Me.IOPLED222 = New System.Windows.Forms.PictureBox()
		Me.IOPLED221 = New System.Windows.Forms.PictureBox()
		Me.IOPLED220 = New System.Windows.Forms.PictureBox()
		Me.IOPLED219 = New System.Windows.Forms.PictureBox()
		Me.IOPLED218 = New System.Windows.Forms.PictureBox()
		Me.IOPLED217 = New System.Windows.Forms.PictureBox()
		Me.IOPLED216 = New System.Windows.Forms.PictureBox()
		Me.IOPLED215 = New System.Windows.Forms.PictureBox()
		Me.IOPLED214 = New System.Windows.Forms.PictureBox()
		Me.IOPLED213 = New System.Windows.Forms.PictureBox()
		Me.IOPLED212 = New System.Windows.Forms.PictureBox()
		Me.IOPLED211 = New System.Windows.Forms.PictureBox()
		Me.IOPLED210 = New System.Windows.Forms.PictureBox()
		Me.IOPLED209 = New System.Windows.Forms.PictureBox()
		Me.IOPLED208 = New System.Windows.Forms.PictureBox()
		Me.IOPLED207 = New System.Windows.Forms.PictureBox()
		Me.IOPLED206 = New System.Windows.Forms.PictureBox()
		Me.IOPLED205 = New System.Windows.Forms.PictureBox()
		Me.IOPLED204 = New System.Windows.Forms.PictureBox()
		Me.IOPLED203 = New System.Windows.Forms.PictureBox()
		Me.IOPLED202 = New System.Windows.Forms.PictureBox()
		Me.IOPLED201 = New System.Windows.Forms.PictureBox()
		Me.IOPLED200 = New System.Windows.Forms.PictureBox()
		Me.IOPLED199 = New System.Windows.Forms.PictureBox()
		Me.IOPLED198 = New System.Windows.Forms.PictureBox()
		Me.IOPLED197 = New System.Windows.Forms.PictureBox()
		Me.IOPLED196 = New System.Windows.Forms.PictureBox()
		Me.IOPLED195 = New System.Windows.Forms.PictureBox()
		Me.IOPLED194 = New System.Windows.Forms.PictureBox()
		Me.IOPLED193 = New System.Windows.Forms.PictureBox()
		Me.IOPLED192 = New System.Windows.Forms.PictureBox()
		Me.IOPLED271 = New System.Windows.Forms.PictureBox()
		Me.IOPLED270 = New System.Windows.Forms.PictureBox()
		Me.IOPLED269 = New System.Windows.Forms.PictureBox()
		Me.IOPLED268 = New System.Windows.Forms.PictureBox()
		Me.IOPLED267 = New System.Windows.Forms.PictureBox()
		Me.IOPLED266 = New System.Windows.Forms.PictureBox()
		Me.IOPLED265 = New System.Windows.Forms.PictureBox()
		Me.IOPLED264 = New System.Windows.Forms.PictureBox()
		Me.IOPLED263 = New System.Windows.Forms.PictureBox()
		Me.IOPLED262 = New System.Windows.Forms.PictureBox()
		Me.IOPLED261 = New System.Windows.Forms.PictureBox()
		Me.IOPLED260 = New System.Windows.Forms.PictureBox()
		Me.IOPLED259 = New System.Windows.Forms.PictureBox()
		Me.IOPLED258 = New System.Windows.Forms.PictureBox()
		Me.IOPLED257 = New System.Windows.Forms.PictureBox()
		Me.IOPLED256 = New System.Windows.Forms.PictureBox()
		Me.IOPLED383 = New System.Windows.Forms.PictureBox()
		Me.IOPLED382 = New System.Windows.Forms.PictureBox()
		Me.IOPLED381 = New System.Windows.Forms.PictureBox()
		Me.IOPLED380 = New System.Windows.Forms.PictureBox()
		Me.IOPLED379 = New System.Windows.Forms.PictureBox()
		Me.IOPLED378 = New System.Windows.Forms.PictureBox()
		Me.IOPLED377 = New System.Windows.Forms.PictureBox()
		Me.IOPLED376 = New System.Windows.Forms.PictureBox()
		Me.IOPLED375 = New System.Windows.Forms.PictureBox()
		Me.IOPLED374 = New System.Windows.Forms.PictureBox()
		Me.IOPLED373 = New System.Windows.Forms.PictureBox()
		Me.IOPLED372 = New System.Windows.Forms.PictureBox()
		Me.IOPLED371 = New System.Windows.Forms.PictureBox()
		Me.IOPLED370 = New System.Windows.Forms.PictureBox()
		Me.IOPLED369 = New System.Windows.Forms.PictureBox()
		Me.IOPLED368 = New System.Windows.Forms.PictureBox()
		Me.IOPLED399 = New System.Windows.Forms.PictureBox()
		Me.IOPLED398 = New System.Windows.Forms.PictureBox()
		Me.IOPLED397 = New System.Windows.Forms.PictureBox()
		Me.IOPLED396 = New System.Windows.Forms.PictureBox()
		Me.IOPLED395 = New System.Windows.Forms.PictureBox()
		Me.IOPLED394 = New System.Windows.Forms.PictureBox()
		Me.IOPLED393 = New System.Windows.Forms.PictureBox()
		Me.IOPLED392 = New System.Windows.Forms.PictureBox()
		Me.IOPLED391 = New System.Windows.Forms.PictureBox()
		Me.IOPLED390 = New System.Windows.Forms.PictureBox()
		Me.IOPLED389 = New System.Windows.Forms.PictureBox()
		Me.IOPLED388 = New System.Windows.Forms.PictureBox()
		Me.IOPLED387 = New System.Windows.Forms.PictureBox()
		Me.IOPLED386 = New System.Windows.Forms.PictureBox()
		Me.IOPLED385 = New System.Windows.Forms.PictureBox()
		Me.IOPLED384 = New System.Windows.Forms.PictureBox()
		Me.IOPLED462 = New System.Windows.Forms.PictureBox()
		Me.IOPLED461 = New System.Windows.Forms.PictureBox()
		Me.IOPLED460 = New System.Windows.Forms.PictureBox()
		Me.IOPLED459 = New System.Windows.Forms.PictureBox()
		Me.IOPLED458 = New System.Windows.Forms.PictureBox()
		Me.IOPLED457 = New System.Windows.Forms.PictureBox()
		Me.IOPLED456 = New System.Windows.Forms.PictureBox()
		Me.IOPLED454 = New System.Windows.Forms.PictureBox()
		Me.IOPLED453 = New System.Windows.Forms.PictureBox()
		Me.IOPLED452 = New System.Windows.Forms.PictureBox()
		Me.IOPLED451 = New System.Windows.Forms.PictureBox()
		Me.IOPLED450 = New System.Windows.Forms.PictureBox()
		Me.IOPLED449 = New System.Windows.Forms.PictureBox()
		Me.IOPLED448 = New System.Windows.Forms.PictureBox()
		Me.IOPLED447 = New System.Windows.Forms.PictureBox()
		Me.IOPLED446 = New System.Windows.Forms.PictureBox()
		Me.IOPLED445 = New System.Windows.Forms.PictureBox()
		Me.IOPLED444 = New System.Windows.Forms.PictureBox()
		Me.IOPLED443 = New System.Windows.Forms.PictureBox()
		Me.IOPLED442 = New System.Windows.Forms.PictureBox()
		Me.IOPLED441 = New System.Windows.Forms.PictureBox()
		Me.IOPLED440 = New System.Windows.Forms.PictureBox()
		Me.IOPLED439 = New System.Windows.Forms.PictureBox()
		Me.IOPLED438 = New System.Windows.Forms.PictureBox()
		Me.IOPLED437 = New System.Windows.Forms.PictureBox()
		Me.IOPLED436 = New System.Windows.Forms.PictureBox()
		Me.IOPLED435 = New System.Windows.Forms.PictureBox()
		Me.IOPLED434 = New System.Windows.Forms.PictureBox()
		Me.IOPLED433 = New System.Windows.Forms.PictureBox()
		Me.IOPLED432 = New System.Windows.Forms.PictureBox()
		Me.IOPLED431 = New System.Windows.Forms.PictureBox()
		Me.IOPLED430 = New System.Windows.Forms.PictureBox()
		Me.IOPLED429 = New System.Windows.Forms.PictureBox()
		Me.IOPLED428 = New System.Windows.Forms.PictureBox()
		Me.IOPLED427 = New System.Windows.Forms.PictureBox()
		Me.IOPLED426 = New System.Windows.Forms.PictureBox()
		Me.IOPLED425 = New System.Windows.Forms.PictureBox()
		Me.IOPLED424 = New System.Windows.Forms.PictureBox()
		Me.IOPLED423 = New System.Windows.Forms.PictureBox()
		Me.IOPLED422 = New System.Windows.Forms.PictureBox()
		Me.IOPLED421 = New System.Windows.Forms.PictureBox()
		Me.IOPLED420 = New System.Windows.Forms.PictureBox()
		Me.IOPLED419 = New System.Windows.Forms.PictureBox()
		Me.IOPLED418 = New System.Windows.Forms.PictureBox()
		Me.IOPLED417 = New System.Windows.Forms.PictureBox()
		Me.IOPLED416 = New System.Windows.Forms.PictureBox()
		Me.IOPLED415 = New System.Windows.Forms.PictureBox()
		Me.IOPLED414 = New System.Windows.Forms.PictureBox()
		Me.IOPLED413 = New System.Windows.Forms.PictureBox()
		Me.IOPLED412 = New System.Windows.Forms.PictureBox()
		Me.IOPLED411 = New System.Windows.Forms.PictureBox()
		Me.IOPLED410 = New System.Windows.Forms.PictureBox()
		Me.IOPLED409 = New System.Windows.Forms.PictureBox()
		Me.IOPLED408 = New System.Windows.Forms.PictureBox()
		Me.IOPLED407 = New System.Windows.Forms.PictureBox()
		Me.IOPLED406 = New System.Windows.Forms.PictureBox()
		Me.IOPLED405 = New System.Windows.Forms.PictureBox()
		Me.IOPLED404 = New System.Windows.Forms.PictureBox()
		Me.IOPLED403 = New System.Windows.Forms.PictureBox()
		Me.IOPLED402 = New System.Windows.Forms.PictureBox()
		Me.IOPLED401 = New System.Windows.Forms.PictureBox()
		Me.IOPLED400 = New System.Windows.Forms.PictureBox()
		Me.IOPLED455 = New System.Windows.Forms.PictureBox()
		Me.IOPLED463 = New System.Windows.Forms.PictureBox()
		Me.IOPLED511 = New System.Windows.Forms.PictureBox()
		Me.IOPLED510 = New System.Windows.Forms.PictureBox()
		Me.IOPLED509 = New System.Windows.Forms.PictureBox()
		Me.IOPLED508 = New System.Windows.Forms.PictureBox()
		Me.IOPLED507 = New System.Windows.Forms.PictureBox()
		Me.IOPLED506 = New System.Windows.Forms.PictureBox()
		Me.IOPLED505 = New System.Windows.Forms.PictureBox()
		Me.IOPLED504 = New System.Windows.Forms.PictureBox()
		Me.IOPLED503 = New System.Windows.Forms.PictureBox()
		Me.IOPLED502 = New System.Windows.Forms.PictureBox()
		Me.IOPLED501 = New System.Windows.Forms.PictureBox()
		Me.IOPLED500 = New System.Windows.Forms.PictureBox()
		Me.IOPLED499 = New System.Windows.Forms.PictureBox()
		Me.IOPLED498 = New System.Windows.Forms.PictureBox()
		Me.IOPLED497 = New System.Windows.Forms.PictureBox()
		Me.IOPLED496 = New System.Windows.Forms.PictureBox()
		Me.IOPLED495 = New System.Windows.Forms.PictureBox()
		Me.IOPLED494 = New System.Windows.Forms.PictureBox()
		Me.IOPLED493 = New System.Windows.Forms.PictureBox()
		Me.IOPLED492 = New System.Windows.Forms.PictureBox()
		Me.IOPLED491 = New System.Windows.Forms.PictureBox()
		Me.IOPLED490 = New System.Windows.Forms.PictureBox()
		Me.IOPLED489 = New System.Windows.Forms.PictureBox()
		Me.IOPLED488 = New System.Windows.Forms.PictureBox()
		Me.IOPLED487 = New System.Windows.Forms.PictureBox()
		Me.IOPLED485 = New System.Windows.Forms.PictureBox()
		Me.IOPLED484 = New System.Windows.Forms.PictureBox()
		Me.IOPLED483 = New System.Windows.Forms.PictureBox()
		Me.IOPLED482 = New System.Windows.Forms.PictureBox()
		Me.IOPLED481 = New System.Windows.Forms.PictureBox()
		Me.IOPLED480 = New System.Windows.Forms.PictureBox()
		Me.IOPLED479 = New System.Windows.Forms.PictureBox()
		Me.IOPLED478 = New System.Windows.Forms.PictureBox()
		Me.IOPLED477 = New System.Windows.Forms.PictureBox()
		Me.IOPLED476 = New System.Windows.Forms.PictureBox()
		Me.IOPLED475 = New System.Windows.Forms.PictureBox()
		Me.IOPLED474 = New System.Windows.Forms.PictureBox()
		Me.IOPLED473 = New System.Windows.Forms.PictureBox()
		Me.IOPLED472 = New System.Windows.Forms.PictureBox()
		Me.IOPLED471 = New System.Windows.Forms.PictureBox()
		Me.IOPLED469 = New System.Windows.Forms.PictureBox()
		Me.IOPLED468 = New System.Windows.Forms.PictureBox()
		Me.IOPLED467 = New System.Windows.Forms.PictureBox()
		Me.IOPLED466 = New System.Windows.Forms.PictureBox()
		Me.IOPLED465 = New System.Windows.Forms.PictureBox()
		Me.IOPLED464 = New System.Windows.Forms.PictureBox()
		Me.IOPLED470 = New System.Windows.Forms.PictureBox()
		Me.IOPLED486 = New System.Windows.Forms.PictureBox()
		Me.IOPLED287 = New System.Windows.Forms.PictureBox()
		Me.IOPLED286 = New System.Windows.Forms.PictureBox()
		Me.IOPLED285 = New System.Windows.Forms.PictureBox()
		Me.IOPLED284 = New System.Windows.Forms.PictureBox()
		Me.IOPLED283 = New System.Windows.Forms.PictureBox()
		Me.IOPLED282 = New System.Windows.Forms.PictureBox()
		Me.IOPLED281 = New System.Windows.Forms.PictureBox()
		Me.IOPLED280 = New System.Windows.Forms.PictureBox()
		Me.IOPLED278 = New System.Windows.Forms.PictureBox()
		Me.IOPLED277 = New System.Windows.Forms.PictureBox()
		Me.IOPLED276 = New System.Windows.Forms.PictureBox()
		Me.IOPLED275 = New System.Windows.Forms.PictureBox()
		Me.IOPLED274 = New System.Windows.Forms.PictureBox()
		Me.IOPLED273 = New System.Windows.Forms.PictureBox()
		Me.IOPLED272 = New System.Windows.Forms.PictureBox()
		Me.IOPLED279 = New System.Windows.Forms.PictureBox()
		Me.IOPLED319 = New System.Windows.Forms.PictureBox()
		Me.IOPLED318 = New System.Windows.Forms.PictureBox()
		Me.IOPLED317 = New System.Windows.Forms.PictureBox()
		Me.IOPLED316 = New System.Windows.Forms.PictureBox()
		Me.IOPLED315 = New System.Windows.Forms.PictureBox()
		Me.IOPLED314 = New System.Windows.Forms.PictureBox()
		Me.IOPLED313 = New System.Windows.Forms.PictureBox()
		Me.IOPLED312 = New System.Windows.Forms.PictureBox()
		Me.IOPLED311 = New System.Windows.Forms.PictureBox()
		Me.IOPLED310 = New System.Windows.Forms.PictureBox()
		Me.IOPLED309 = New System.Windows.Forms.PictureBox()
		Me.IOPLED308 = New System.Windows.Forms.PictureBox()
		Me.IOPLED307 = New System.Windows.Forms.PictureBox()
		Me.IOPLED306 = New System.Windows.Forms.PictureBox()
		Me.IOPLED305 = New System.Windows.Forms.PictureBox()
		Me.IOPLED304 = New System.Windows.Forms.PictureBox()
		Me.IOPLED303 = New System.Windows.Forms.PictureBox()
		Me.IOPLED302 = New System.Windows.Forms.PictureBox()
		Me.IOPLED301 = New System.Windows.Forms.PictureBox()
		Me.IOPLED300 = New System.Windows.Forms.PictureBox()
		Me.IOPLED299 = New System.Windows.Forms.PictureBox()
		Me.IOPLED298 = New System.Windows.Forms.PictureBox()
		Me.IOPLED297 = New System.Windows.Forms.PictureBox()
		Me.IOPLED296 = New System.Windows.Forms.PictureBox()
		Me.IOPLED295 = New System.Windows.Forms.PictureBox()
		Me.IOPLED294 = New System.Windows.Forms.PictureBox()
		Me.IOPLED293 = New System.Windows.Forms.PictureBox()
		Me.IOPLED292 = New System.Windows.Forms.PictureBox()
		Me.IOPLED291 = New System.Windows.Forms.PictureBox()
		Me.IOPLED290 = New System.Windows.Forms.PictureBox()
		Me.IOPLED289 = New System.Windows.Forms.PictureBox()
		Me.IOPLED288 = New System.Windows.Forms.PictureBox()
		Me.IOPLED367 = New System.Windows.Forms.PictureBox()
		Me.IOPLED366 = New System.Windows.Forms.PictureBox()
		Me.IOPLED365 = New System.Windows.Forms.PictureBox()
		Me.IOPLED364 = New System.Windows.Forms.PictureBox()
		Me.IOPLED363 = New System.Windows.Forms.PictureBox()
		Me.IOPLED362 = New System.Windows.Forms.PictureBox()
		Me.IOPLED361 = New System.Windows.Forms.PictureBox()
		Me.IOPLED360 = New System.Windows.Forms.PictureBox()
		Me.IOPLED359 = New System.Windows.Forms.PictureBox()
		Me.IOPLED358 = New System.Windows.Forms.PictureBox()
		Me.IOPLED357 = New System.Windows.Forms.PictureBox()
		Me.IOPLED356 = New System.Windows.Forms.PictureBox()
		Me.IOPLED355 = New System.Windows.Forms.PictureBox()
		Me.IOPLED354 = New System.Windows.Forms.PictureBox()
		Me.IOPLED353 = New System.Windows.Forms.PictureBox()
		Me.IOPLED352 = New System.Windows.Forms.PictureBox()
		Me.IOPLED351 = New System.Windows.Forms.PictureBox()
		Me.IOPLED350 = New System.Windows.Forms.PictureBox()
		Me.IOPLED349 = New System.Windows.Forms.PictureBox()
		Me.IOPLED348 = New System.Windows.Forms.PictureBox()
		Me.IOPLED347 = New System.Windows.Forms.PictureBox()
		Me.IOPLED346 = New System.Windows.Forms.PictureBox()
		Me.IOPLED345 = New System.Windows.Forms.PictureBox()
		Me.IOPLED344 = New System.Windows.Forms.PictureBox()
		Me.IOPLED343 = New System.Windows.Forms.PictureBox()
		Me.IOPLED342 = New System.Windows.Forms.PictureBox()
		Me.IOPLED340 = New System.Windows.Forms.PictureBox()
		Me.IOPLED339 = New System.Windows.Forms.PictureBox()
		Me.IOPLED338 = New System.Windows.Forms.PictureBox()
		Me.IOPLED337 = New System.Windows.Forms.PictureBox()
		Me.IOPLED336 = New System.Windows.Forms.PictureBox()
		Me.IOPLED335 = New System.Windows.Forms.PictureBox()
		Me.IOPLED334 = New System.Windows.Forms.PictureBox()
		Me.IOPLED333 = New System.Windows.Forms.PictureBox()
		Me.IOPLED332 = New System.Windows.Forms.PictureBox()
		Me.IOPLED331 = New System.Windows.Forms.PictureBox()
		Me.IOPLED330 = New System.Windows.Forms.PictureBox()
		Me.IOPLED329 = New System.Windows.Forms.PictureBox()
		Me.IOPLED328 = New System.Windows.Forms.PictureBox()
		Me.IOPLED327 = New System.Windows.Forms.PictureBox()
		Me.IOPLED326 = New System.Windows.Forms.PictureBox()
		Me.IOPLED325 = New System.Windows.Forms.PictureBox()
		Me.IOPLED324 = New System.Windows.Forms.PictureBox()
		Me.IOPLED323 = New System.Windows.Forms.PictureBox()
		Me.IOPLED322 = New System.Windows.Forms.PictureBox()
		Me.IOPLED321 = New System.Windows.Forms.PictureBox()
		Me.IOPLED320 = New System.Windows.Forms.PictureBox()
		Me.IOPLED341 = New System.Windows.Forms.PictureBox()
		Me.Label_SlaveSetting = New System.Windows.Forms.Label()
		CType(Me.Com1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EMjSelLb, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UnSTOfChk, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblInPort, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblRsg2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblUID, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox_Label_CenterLine_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox_Label_CenterLine_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox_Label_CenterLine_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox_Label_CenterLine_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox_CommStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED59, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED58, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.IOPLED33, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
		Me.InitializeComponentPart7()
		Me.InitializeComponentPart8()
		Me.InitializeComponentPart9()
		Me.InitializeComponentPart10()
		Me.InitializeComponentPart11()
	End Sub
#End Region 
End Class
