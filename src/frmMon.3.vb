Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Partial Friend Class frmMon
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMon))
        '
        '_IoBtDTx_28
        '
        Me._IoBtDTx_28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me._IoBtDTx_28.Location = New System.Drawing.Point(489, 457)
        Me._IoBtDTx_28.MaxLength = 0
        Me._IoBtDTx_28.Name = "_IoBtDTx_28"
        Me._IoBtDTx_28.ReadOnly = True
        Me._IoBtDTx_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_28.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_28.TabIndex = 304
        Me._IoBtDTx_28.TabStop = False
        Me._IoBtDTx_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_29
        '
        Me._IoBtDTx_29.AcceptsReturn = True
        Me._IoBtDTx_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me._IoBtDTx_29.Location = New System.Drawing.Point(489, 469)
        Me._IoBtDTx_29.MaxLength = 0
        Me._IoBtDTx_29.Name = "_IoBtDTx_29"
        Me._IoBtDTx_29.ReadOnly = True
        Me._IoBtDTx_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_29.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_29.TabIndex = 306
        Me._IoBtDTx_29.TabStop = False
        Me._IoBtDTx_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_30
        '
        Me._IoBtDTx_30.AcceptsReturn = True
        Me._IoBtDTx_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me._IoBtDTx_30.Location = New System.Drawing.Point(489, 481)
        Me._IoBtDTx_30.MaxLength = 0
        Me._IoBtDTx_30.Name = "_IoBtDTx_30"
        Me._IoBtDTx_30.ReadOnly = True
        Me._IoBtDTx_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_30.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_30.TabIndex = 308
        Me._IoBtDTx_30.TabStop = False
        Me._IoBtDTx_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_IoBtDTx_31
        '
        Me._IoBtDTx_31.AcceptsReturn = True
        Me._IoBtDTx_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtDTx_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtDTx_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtDTx_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtDTx_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtDTx_31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me._IoBtDTx_31.Location = New System.Drawing.Point(489, 493)
        Me._IoBtDTx_31.MaxLength = 0
        Me._IoBtDTx_31.Name = "_IoBtDTx_31"
        Me._IoBtDTx_31.ReadOnly = True
        Me._IoBtDTx_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtDTx_31.Size = New System.Drawing.Size(35, 17)
        Me._IoBtDTx_31.TabIndex = 310
        Me._IoBtDTx_31.TabStop = False
        Me._IoBtDTx_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VScroll1
        '
        Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.LargeChange = 64
        Me.VScroll1.Location = New System.Drawing.Point(768, 110)
        Me.VScroll1.Maximum = 159
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(18, 396)
        Me.VScroll1.SmallChange = 32
        Me.VScroll1.TabIndex = 1
        Me.VScroll1.TabStop = True
        '
        'SlbPaBtn
        '
        Me.SlbPaBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SlbPaBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlbPaBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SlbPaBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SlbPaBtn.Location = New System.Drawing.Point(558, 61)
        Me.SlbPaBtn.Name = "SlbPaBtn"
        Me.SlbPaBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlbPaBtn.Size = New System.Drawing.Size(84, 32)
        Me.SlbPaBtn.TabIndex = 5
        Me.SlbPaBtn.Text = "子局機能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定"
        Me.SlbPaBtn.UseVisualStyleBackColor = False
        '
        'TolDrvlbl
        '
        Me.TolDrvlbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TolDrvlbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TolDrvlbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolDrvlbl.ForeColor = System.Drawing.Color.Black
        Me.TolDrvlbl.Location = New System.Drawing.Point(27, 173)
        Me.TolDrvlbl.Name = "TolDrvlbl"
        Me.TolDrvlbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolDrvlbl.Size = New System.Drawing.Size(100, 13)
        Me.TolDrvlbl.TabIndex = 333
        Me.TolDrvlbl.Text = "ｼｽﾃﾑﾚｼﾞｽﾀで制御"
        Me.TolDrvlbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(8, 161)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(76, 12)
        Me.Label30.TabIndex = 332
        Me.Label30.Text = "多重運転方法"
        '
        'Image1
        '
        Me.Image1.BackColor = System.Drawing.Color.White
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(836, 453)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 334
        Me.Image1.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(800, 491)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 16)
        Me.Label2.TabIndex = 219
        Me.Label2.Text = "東朋テクノロジー㈱"
        '
        'Label_CommStatus
        '
        Me.Label_CommStatus.BackColor = System.Drawing.Color.Transparent
        Me.Label_CommStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CommStatus.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CommStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CommStatus.Location = New System.Drawing.Point(811, 539)
        Me.Label_CommStatus.Name = "Label_CommStatus"
        Me.Label_CommStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_CommStatus.Size = New System.Drawing.Size(85, 23)
        Me.Label_CommStatus.TabIndex = 321
        Me.Label_CommStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(794, -1)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(117, 596)
        Me.Image3.TabIndex = 335
        Me.Image3.TabStop = False
        '
        'Label_BlindSlaveSetting
        '
        Me.Label_BlindSlaveSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_BlindSlaveSetting.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_BlindSlaveSetting.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_BlindSlaveSetting.Location = New System.Drawing.Point(538, 59)
        Me.Label_BlindSlaveSetting.Name = "Label_BlindSlaveSetting"
        Me.Label_BlindSlaveSetting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_BlindSlaveSetting.Size = New System.Drawing.Size(254, 459)
        Me.Label_BlindSlaveSetting.TabIndex = 239
        Me.Label_BlindSlaveSetting.Visible = False
        '
        'LabelEthernetProtocol
        '
        Me.LabelEthernetProtocol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelEthernetProtocol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelEthernetProtocol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelEthernetProtocol.ForeColor = System.Drawing.Color.Black
        Me.LabelEthernetProtocol.Location = New System.Drawing.Point(6, 261)
        Me.LabelEthernetProtocol.Name = "LabelEthernetProtocol"
        Me.LabelEthernetProtocol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelEthernetProtocol.Size = New System.Drawing.Size(120, 28)
        Me.LabelEthernetProtocol.TabIndex = 329
        Me.LabelEthernetProtocol.Text = "三菱ｼｰｹﾝｻ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ"
        Me.LabelEthernetProtocol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MonSlbErLbl
        '
        Me.MonSlbErLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MonSlbErLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MonSlbErLbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.MonSlbErLbl.ForeColor = System.Drawing.Color.Black
        Me.MonSlbErLbl.Location = New System.Drawing.Point(179, 115)
        Me.MonSlbErLbl.Name = "MonSlbErLbl"
        Me.MonSlbErLbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MonSlbErLbl.Size = New System.Drawing.Size(182, 56)
        Me.MonSlbErLbl.TabIndex = 325
        Me.MonSlbErLbl.Text = "ビット0：送信フラグエラー"
        Me.MonSlbErLbl.Visible = False
        '
        'Label_BlindPortUnder
        '
        Me.Label_BlindPortUnder.BackColor = System.Drawing.Color.Transparent
        Me.Label_BlindPortUnder.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_BlindPortUnder.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_BlindPortUnder.Location = New System.Drawing.Point(133, 309)
        Me.Label_BlindPortUnder.Name = "Label_BlindPortUnder"
        Me.Label_BlindPortUnder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_BlindPortUnder.Size = New System.Drawing.Size(407, 209)
        Me.Label_BlindPortUnder.TabIndex = 238
        Me.Label_BlindPortUnder.Visible = False
        '
        '_Label24_1
        '
        Me._Label24_1.BackColor = System.Drawing.Color.Transparent
        Me._Label24_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label24_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label24_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.SetIndex(Me._Label24_1, CType(1, Short))
        Me._Label24_1.Location = New System.Drawing.Point(444, 82)
        Me._Label24_1.Name = "_Label24_1"
        Me._Label24_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label24_1.Size = New System.Drawing.Size(91, 224)
        Me._Label24_1.TabIndex = 324
        Me._Label24_1.Visible = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(234, 524)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(374, 13)
        Me.Label28.TabIndex = 323
        Me.Label28.Text = "ファイル名  (ドラッグ ＆ ドロップ 又は「 ファイル指定 」)"
        '
        '_Label24_0
        '
        Me._Label24_0.BackColor = System.Drawing.Color.Transparent
        Me._Label24_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label24_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label24_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.SetIndex(Me._Label24_0, CType(0, Short))
        Me._Label24_0.Location = New System.Drawing.Point(444, 82)
        Me._Label24_0.Name = "_Label24_0"
        Me._Label24_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label24_0.Size = New System.Drawing.Size(91, 430)
        Me._Label24_0.TabIndex = 215
        '
        '_Label14_17
        '
        Me._Label14_17.BackColor = System.Drawing.Color.Transparent
        Me._Label14_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_17, CType(17, Short))
        Me._Label14_17.Location = New System.Drawing.Point(487, 98)
        Me._Label14_17.Name = "_Label14_17"
        Me._Label14_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_17.Size = New System.Drawing.Size(45, 10)
        Me._Label14_17.TabIndex = 111
        Me._Label14_17.Text = "下位ﾊﾞｲﾄ"
        Me._Label14_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_16
        '
        Me._Label14_16.BackColor = System.Drawing.Color.Transparent
        Me._Label14_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_16, CType(16, Short))
        Me._Label14_16.Location = New System.Drawing.Point(445, 98)
        Me._Label14_16.Name = "_Label14_16"
        Me._Label14_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_16.Size = New System.Drawing.Size(45, 10)
        Me._Label14_16.TabIndex = 110
        Me._Label14_16.Text = "上位ﾊﾞｲﾄ"
        Me._Label14_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(468, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(42, 10)
        Me.Label12.TabIndex = 109
        Me.Label12.Text = "ワード"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 488)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(118, 18)
        Me.Label11.TabIndex = 245
        Me.Label11.Text = "ユニットステータス"
        Me.Label11.Visible = False
        '
        'LblTMout
        '
        Me.LblTMout.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LblTMout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTMout.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTMout.ForeColor = System.Drawing.Color.Black
        Me.LblTMout.Location = New System.Drawing.Point(80, 310)
        Me.LblTMout.Name = "LblTMout"
        Me.LblTMout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTMout.Size = New System.Drawing.Size(32, 13)
        Me.LblTMout.TabIndex = 244
        Me.LblTMout.Text = "9.75"
        Me.LblTMout.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.Color.Transparent
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.ForeColor = System.Drawing.Color.Black
        Me._Label5_2.Location = New System.Drawing.Point(6, 311)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(120, 15)
        Me._Label5_2.TabIndex = 243
        Me._Label5_2.Text = "タイムアウト　　 s"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(36, 12)
        Me.Label18.TabIndex = 242
        Me.Label18.Text = "型式"
        '
        'LblTolType
        '
        Me.LblTolType.BackColor = System.Drawing.Color.Transparent
        Me.LblTolType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTolType.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTolType.ForeColor = System.Drawing.Color.Black
        Me.LblTolType.Location = New System.Drawing.Point(42, 53)
        Me.LblTolType.Name = "LblTolType"
        Me.LblTolType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTolType.Size = New System.Drawing.Size(72, 15)
        Me.LblTolType.TabIndex = 241
        Me.LblTolType.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(12, 464)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(72, 13)
        Me._Label1_5.TabIndex = 237
        Me._Label1_5.Text = "ポート番号"
        '
        'LblIPportPLC
        '
        Me.LblIPportPLC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LblIPportPLC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblIPportPLC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblIPportPLC.ForeColor = System.Drawing.Color.Black
        Me.LblIPportPLC.Location = New System.Drawing.Point(75, 462)
        Me.LblIPportPLC.Name = "LblIPportPLC"
        Me.LblIPportPLC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIPportPLC.Size = New System.Drawing.Size(47, 15)
        Me.LblIPportPLC.TabIndex = 236
        Me.LblIPportPLC.Text = "65535"
        Me.LblIPportPLC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblIPaddPLC
        '
        Me.LblIPaddPLC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LblIPaddPLC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblIPaddPLC.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblIPaddPLC.ForeColor = System.Drawing.Color.Black
        Me.LblIPaddPLC.Location = New System.Drawing.Point(16, 445)
        Me.LblIPaddPLC.Name = "LblIPaddPLC"
        Me.LblIPaddPLC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIPaddPLC.Size = New System.Drawing.Size(100, 16)
        Me.LblIPaddPLC.TabIndex = 235
        Me.LblIPaddPLC.Text = "255.255.255.255"
        Me.LblIPaddPLC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_4.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(12, 433)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(60, 16)
        Me._Label1_4.TabIndex = 234
        Me._Label1_4.Text = "IPアドレス"
        '
        '_Label15_3
        '
        Me._Label15_3.BackColor = System.Drawing.Color.Transparent
        Me._Label15_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
        Me._Label15_3.Location = New System.Drawing.Point(7, 418)
        Me._Label15_3.Name = "_Label15_3"
        Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_3.Size = New System.Drawing.Size(119, 63)
        Me._Label15_3.TabIndex = 233
        Me._Label15_3.Text = "PLC"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(12, 400)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(69, 16)
        Me._Label1_3.TabIndex = 232
        Me._Label1_3.Text = "ポート番号"
        '
        'LblIPportTol
        '
        Me.LblIPportTol.BackColor = System.Drawing.Color.Transparent
        Me.LblIPportTol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblIPportTol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblIPportTol.ForeColor = System.Drawing.Color.Black
        Me.LblIPportTol.Location = New System.Drawing.Point(75, 399)
        Me.LblIPportTol.Name = "LblIPportTol"
        Me.LblIPportTol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIPportTol.Size = New System.Drawing.Size(47, 15)
        Me.LblIPportTol.TabIndex = 231
        Me.LblIPportTol.Text = "65535"
        Me.LblIPportTol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblIPaddTol
        '
        Me.LblIPaddTol.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LblIPaddTol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblIPaddTol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblIPaddTol.ForeColor = System.Drawing.Color.Black
        Me.LblIPaddTol.Location = New System.Drawing.Point(16, 352)
        Me.LblIPaddTol.Name = "LblIPaddTol"
        Me.LblIPaddTol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIPaddTol.Size = New System.Drawing.Size(100, 16)
        Me.LblIPaddTol.TabIndex = 224
        Me.LblIPaddTol.Text = "255.255.255.255"
        Me.LblIPaddTol.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblSbNtMsk
        '
        Me.LblSbNtMsk.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LblSbNtMsk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblSbNtMsk.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSbNtMsk.ForeColor = System.Drawing.Color.Black
        Me.LblSbNtMsk.Location = New System.Drawing.Point(16, 383)
        Me.LblSbNtMsk.Name = "LblSbNtMsk"
        Me.LblSbNtMsk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSbNtMsk.Size = New System.Drawing.Size(100, 15)
        Me.LblSbNtMsk.TabIndex = 223
        Me.LblSbNtMsk.Text = "255.255.255.255"
        Me.LblSbNtMsk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(12, 370)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(104, 19)
        Me._Label1_2.TabIndex = 222
        Me._Label1_2.Text = "サブネットマスク"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(12, 340)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(60, 16)
        Me._Label1_0.TabIndex = 221
        Me._Label1_0.Text = "IPアドレス"
        '
        'ToLPalLb
        '
        Me.ToLPalLb.BackColor = System.Drawing.Color.Transparent
        Me.ToLPalLb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ToLPalLb.ForeColor = System.Drawing.Color.Black
        Me.ToLPalLb.Location = New System.Drawing.Point(25, 93)
        Me.ToLPalLb.Name = "ToLPalLb"
        Me.ToLPalLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToLPalLb.Size = New System.Drawing.Size(84, 11)
        Me.ToLPalLb.TabIndex = 87
        Me.ToLPalLb.Text = "多重設定"
        Me.ToLPalLb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(272, 85)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(73, 12)
        Me.Label26.TabIndex = 217
        Me.Label26.Text = "ビット"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_31
        '
        Me._lblRsg2_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_31, CType(31, Short))
        Me._lblRsg2_31.Location = New System.Drawing.Point(730, 493)
        Me._lblRsg2_31.Name = "_lblRsg2_31"
        Me._lblRsg2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_31.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_31.TabIndex = 212
        Me._lblRsg2_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_31
        '
        Me._EMjSelLb_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_31, CType(31, Short))
        Me._EMjSelLb_31.Location = New System.Drawing.Point(608, 493)
        Me._EMjSelLb_31.Name = "_EMjSelLb_31"
        Me._EMjSelLb_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_31.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_31.TabIndex = 211
        Me._EMjSelLb_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_31
        '
        Me._SType_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_31, CType(31, Short))
        Me._SType_31.Location = New System.Drawing.Point(544, 493)
        Me._SType_31.Name = "_SType_31"
        Me._SType_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_31.Size = New System.Drawing.Size(64, 15)
        Me._SType_31.TabIndex = 210
        Me._SType_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_30
        '
        Me._lblRsg2_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_30, CType(30, Short))
        Me._lblRsg2_30.Location = New System.Drawing.Point(730, 481)
        Me._lblRsg2_30.Name = "_lblRsg2_30"
        Me._lblRsg2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_30.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_30.TabIndex = 209
        Me._lblRsg2_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_30
        '
        Me._EMjSelLb_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_30, CType(30, Short))
        Me._EMjSelLb_30.Location = New System.Drawing.Point(608, 481)
        Me._EMjSelLb_30.Name = "_EMjSelLb_30"
        Me._EMjSelLb_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_30.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_30.TabIndex = 208
        Me._EMjSelLb_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_30
        '
        Me._SType_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_30, CType(30, Short))
        Me._SType_30.Location = New System.Drawing.Point(544, 481)
        Me._SType_30.Name = "_SType_30"
        Me._SType_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_30.Size = New System.Drawing.Size(64, 15)
        Me._SType_30.TabIndex = 207
        Me._SType_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_29
        '
        Me._lblRsg2_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_29, CType(29, Short))
        Me._lblRsg2_29.Location = New System.Drawing.Point(730, 469)
        Me._lblRsg2_29.Name = "_lblRsg2_29"
        Me._lblRsg2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_29.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_29.TabIndex = 206
        Me._lblRsg2_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_29
        '
        Me._EMjSelLb_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_29, CType(29, Short))
        Me._EMjSelLb_29.Location = New System.Drawing.Point(608, 469)
        Me._EMjSelLb_29.Name = "_EMjSelLb_29"
        Me._EMjSelLb_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_29.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_29.TabIndex = 205
        Me._EMjSelLb_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_29
        '
        Me._SType_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_29, CType(29, Short))
        Me._SType_29.Location = New System.Drawing.Point(544, 469)
        Me._SType_29.Name = "_SType_29"
        Me._SType_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_29.Size = New System.Drawing.Size(64, 15)
        Me._SType_29.TabIndex = 204
        Me._SType_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_28
        '
        Me._lblRsg2_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_28, CType(28, Short))
        Me._lblRsg2_28.Location = New System.Drawing.Point(730, 457)
        Me._lblRsg2_28.Name = "_lblRsg2_28"
        Me._lblRsg2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_28.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_28.TabIndex = 203
        Me._lblRsg2_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_28
        '
        Me._EMjSelLb_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_28, CType(28, Short))
        Me._EMjSelLb_28.Location = New System.Drawing.Point(608, 457)
        Me._EMjSelLb_28.Name = "_EMjSelLb_28"
        Me._EMjSelLb_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_28.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_28.TabIndex = 202
        Me._EMjSelLb_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_28
        '
        Me._SType_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_28, CType(28, Short))
        Me._SType_28.Location = New System.Drawing.Point(544, 457)
        Me._SType_28.Name = "_SType_28"
        Me._SType_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_28.Size = New System.Drawing.Size(64, 15)
        Me._SType_28.TabIndex = 201
        Me._SType_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_27
        '
        Me._lblRsg2_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_27, CType(27, Short))
        Me._lblRsg2_27.Location = New System.Drawing.Point(730, 445)
        Me._lblRsg2_27.Name = "_lblRsg2_27"
        Me._lblRsg2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_27.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_27.TabIndex = 200
        Me._lblRsg2_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_27
        '
        Me._EMjSelLb_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_27, CType(27, Short))
        Me._EMjSelLb_27.Location = New System.Drawing.Point(608, 445)
        Me._EMjSelLb_27.Name = "_EMjSelLb_27"
        Me._EMjSelLb_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_27.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_27.TabIndex = 199
        Me._EMjSelLb_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_27
        '
        Me._SType_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_27, CType(27, Short))
        Me._SType_27.Location = New System.Drawing.Point(544, 445)
        Me._SType_27.Name = "_SType_27"
        Me._SType_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_27.Size = New System.Drawing.Size(64, 15)
        Me._SType_27.TabIndex = 198
        Me._SType_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_26
        '
        Me._lblRsg2_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_26, CType(26, Short))
        Me._lblRsg2_26.Location = New System.Drawing.Point(730, 433)
        Me._lblRsg2_26.Name = "_lblRsg2_26"
        Me._lblRsg2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_26.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_26.TabIndex = 197
        Me._lblRsg2_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_26
        '
        Me._EMjSelLb_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_26, CType(26, Short))
        Me._EMjSelLb_26.Location = New System.Drawing.Point(608, 433)
        Me._EMjSelLb_26.Name = "_EMjSelLb_26"
        Me._EMjSelLb_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_26.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_26.TabIndex = 196
        Me._EMjSelLb_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_26
        '
        Me._SType_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_26, CType(26, Short))
        Me._SType_26.Location = New System.Drawing.Point(544, 433)
        Me._SType_26.Name = "_SType_26"
        Me._SType_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_26.Size = New System.Drawing.Size(64, 15)
        Me._SType_26.TabIndex = 195
        Me._SType_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_25
        '
        Me._lblRsg2_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_25, CType(25, Short))
        Me._lblRsg2_25.Location = New System.Drawing.Point(730, 421)
        Me._lblRsg2_25.Name = "_lblRsg2_25"
        Me._lblRsg2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_25.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_25.TabIndex = 194
        Me._lblRsg2_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_25
        '
        Me._EMjSelLb_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_25, CType(25, Short))
        Me._EMjSelLb_25.Location = New System.Drawing.Point(608, 421)
        Me._EMjSelLb_25.Name = "_EMjSelLb_25"
        Me._EMjSelLb_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_25.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_25.TabIndex = 193
        Me._EMjSelLb_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_25
        '
        Me._SType_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_25, CType(25, Short))
        Me._SType_25.Location = New System.Drawing.Point(544, 421)
        Me._SType_25.Name = "_SType_25"
        Me._SType_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_25.Size = New System.Drawing.Size(64, 15)
        Me._SType_25.TabIndex = 192
        Me._SType_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_24
        '
        Me._lblRsg2_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_24, CType(24, Short))
        Me._lblRsg2_24.Location = New System.Drawing.Point(730, 409)
        Me._lblRsg2_24.Name = "_lblRsg2_24"
        Me._lblRsg2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_24.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_24.TabIndex = 191
        Me._lblRsg2_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_24
        '
        Me._EMjSelLb_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_24, CType(24, Short))
        Me._EMjSelLb_24.Location = New System.Drawing.Point(608, 409)
        Me._EMjSelLb_24.Name = "_EMjSelLb_24"
        Me._EMjSelLb_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_24.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_24.TabIndex = 190
        Me._EMjSelLb_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_24
        '
        Me._SType_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_24, CType(24, Short))
        Me._SType_24.Location = New System.Drawing.Point(544, 409)
        Me._SType_24.Name = "_SType_24"
        Me._SType_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_24.Size = New System.Drawing.Size(64, 15)
        Me._SType_24.TabIndex = 189
        Me._SType_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_23
        '
        Me._lblRsg2_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_23, CType(23, Short))
        Me._lblRsg2_23.Location = New System.Drawing.Point(730, 393)
        Me._lblRsg2_23.Name = "_lblRsg2_23"
        Me._lblRsg2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_23.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_23.TabIndex = 188
        Me._lblRsg2_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_23
        '
        Me._EMjSelLb_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_23, CType(23, Short))
        Me._EMjSelLb_23.Location = New System.Drawing.Point(608, 393)
        Me._EMjSelLb_23.Name = "_EMjSelLb_23"
        Me._EMjSelLb_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_23.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_23.TabIndex = 187
        Me._EMjSelLb_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_23
        '
        Me._SType_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_23, CType(23, Short))
        Me._SType_23.Location = New System.Drawing.Point(544, 393)
        Me._SType_23.Name = "_SType_23"
        Me._SType_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_23.Size = New System.Drawing.Size(64, 15)
        Me._SType_23.TabIndex = 186
        Me._SType_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_22
        '
        Me._lblRsg2_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_22, CType(22, Short))
        Me._lblRsg2_22.Location = New System.Drawing.Point(730, 381)
        Me._lblRsg2_22.Name = "_lblRsg2_22"
        Me._lblRsg2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_22.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_22.TabIndex = 185
        Me._lblRsg2_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_22
        '
        Me._EMjSelLb_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_22, CType(22, Short))
        Me._EMjSelLb_22.Location = New System.Drawing.Point(608, 381)
        Me._EMjSelLb_22.Name = "_EMjSelLb_22"
        Me._EMjSelLb_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_22.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_22.TabIndex = 184
        Me._EMjSelLb_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_22
        '
        Me._SType_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_22, CType(22, Short))
        Me._SType_22.Location = New System.Drawing.Point(544, 381)
        Me._SType_22.Name = "_SType_22"
        Me._SType_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_22.Size = New System.Drawing.Size(64, 15)
        Me._SType_22.TabIndex = 183
        Me._SType_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_21
        '
        Me._lblRsg2_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_21, CType(21, Short))
        Me._lblRsg2_21.Location = New System.Drawing.Point(730, 369)
        Me._lblRsg2_21.Name = "_lblRsg2_21"
        Me._lblRsg2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_21.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_21.TabIndex = 182
        Me._lblRsg2_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_21
        '
        Me._EMjSelLb_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_21, CType(21, Short))
        Me._EMjSelLb_21.Location = New System.Drawing.Point(608, 369)
        Me._EMjSelLb_21.Name = "_EMjSelLb_21"
        Me._EMjSelLb_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_21.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_21.TabIndex = 181
        Me._EMjSelLb_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_21
        '
        Me._SType_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_21, CType(21, Short))
        Me._SType_21.Location = New System.Drawing.Point(544, 369)
        Me._SType_21.Name = "_SType_21"
        Me._SType_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_21.Size = New System.Drawing.Size(64, 15)
        Me._SType_21.TabIndex = 180
        Me._SType_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_20
        '
        Me._lblRsg2_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_20, CType(20, Short))
        Me._lblRsg2_20.Location = New System.Drawing.Point(730, 357)
        Me._lblRsg2_20.Name = "_lblRsg2_20"
        Me._lblRsg2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_20.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_20.TabIndex = 179
        Me._lblRsg2_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_EMjSelLb_20
        '
        Me._EMjSelLb_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._EMjSelLb_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._EMjSelLb_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._EMjSelLb_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._EMjSelLb_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EMjSelLb.SetIndex(Me._EMjSelLb_20, CType(20, Short))
        Me._EMjSelLb_20.Location = New System.Drawing.Point(608, 357)
        Me._EMjSelLb_20.Name = "_EMjSelLb_20"
        Me._EMjSelLb_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EMjSelLb_20.Size = New System.Drawing.Size(121, 15)
        Me._EMjSelLb_20.TabIndex = 178
        Me._EMjSelLb_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_SType_20
        '
        Me._SType_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._SType_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._SType_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._SType_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._SType_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SType.SetIndex(Me._SType_20, CType(20, Short))
        Me._SType_20.Location = New System.Drawing.Point(544, 357)
        Me._SType_20.Name = "_SType_20"
        Me._SType_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._SType_20.Size = New System.Drawing.Size(64, 15)
        Me._SType_20.TabIndex = 177
        Me._SType_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRsg2_19
        '
        Me._lblRsg2_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblRsg2_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblRsg2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRsg2_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblRsg2_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRsg2.SetIndex(Me._lblRsg2_19, CType(19, Short))
        Me._lblRsg2_19.Location = New System.Drawing.Point(730, 345)
        Me._lblRsg2_19.Name = "_lblRsg2_19"
        Me._lblRsg2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRsg2_19.Size = New System.Drawing.Size(32, 15)
        Me._lblRsg2_19.TabIndex = 176
	End Sub
End Class
