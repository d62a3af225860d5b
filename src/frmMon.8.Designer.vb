Partial Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで必要です。"
	
	'注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMon))
        '
        '_Label14_11
        '
        Me._Label14_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_11, CType(11, Short))
        Me._Label14_11.Location = New System.Drawing.Point(234, 97)
        Me._Label14_11.Name = "_Label14_11"
        Me._Label14_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_11.Size = New System.Drawing.Size(20, 12)
        Me._Label14_11.TabIndex = 104
        Me._Label14_11.Text = "11"
        Me._Label14_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_10
        '
        Me._Label14_10.BackColor = System.Drawing.Color.Transparent
        Me._Label14_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_10, CType(10, Short))
        Me._Label14_10.Location = New System.Drawing.Point(250, 97)
        Me._Label14_10.Name = "_Label14_10"
        Me._Label14_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_10.Size = New System.Drawing.Size(20, 12)
        Me._Label14_10.TabIndex = 103
        Me._Label14_10.Text = "10"
        Me._Label14_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_9
        '
        Me._Label14_9.BackColor = System.Drawing.Color.Transparent
        Me._Label14_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_9, CType(9, Short))
        Me._Label14_9.Location = New System.Drawing.Point(268, 97)
        Me._Label14_9.Name = "_Label14_9"
        Me._Label14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_9.Size = New System.Drawing.Size(15, 12)
        Me._Label14_9.TabIndex = 102
        Me._Label14_9.Text = "9"
        Me._Label14_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_8
        '
        Me._Label14_8.BackColor = System.Drawing.Color.Transparent
        Me._Label14_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_8, CType(8, Short))
        Me._Label14_8.Location = New System.Drawing.Point(283, 97)
        Me._Label14_8.Name = "_Label14_8"
        Me._Label14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_8.Size = New System.Drawing.Size(15, 12)
        Me._Label14_8.TabIndex = 101
        Me._Label14_8.Text = "8"
        Me._Label14_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label14_7
        '
        Me._Label14_7.BackColor = System.Drawing.Color.Transparent
        Me._Label14_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_7, CType(7, Short))
        Me._Label14_7.Location = New System.Drawing.Point(306, 97)
        Me._Label14_7.Name = "_Label14_7"
        Me._Label14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_7.Size = New System.Drawing.Size(15, 12)
        Me._Label14_7.TabIndex = 100
        Me._Label14_7.Text = "7"
        Me._Label14_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_6
        '
        Me._Label14_6.BackColor = System.Drawing.Color.Transparent
        Me._Label14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_6, CType(6, Short))
        Me._Label14_6.Location = New System.Drawing.Point(324, 97)
        Me._Label14_6.Name = "_Label14_6"
        Me._Label14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_6.Size = New System.Drawing.Size(15, 12)
        Me._Label14_6.TabIndex = 99
        Me._Label14_6.Text = "6"
        Me._Label14_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_5
        '
        Me._Label14_5.BackColor = System.Drawing.Color.Transparent
        Me._Label14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        Me._Label14_5.Location = New System.Drawing.Point(340, 97)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_5.Size = New System.Drawing.Size(15, 12)
        Me._Label14_5.TabIndex = 98
        Me._Label14_5.Text = "5"
        Me._Label14_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_4
        '
        Me._Label14_4.BackColor = System.Drawing.Color.Transparent
        Me._Label14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_4, CType(4, Short))
        Me._Label14_4.Location = New System.Drawing.Point(356, 97)
        Me._Label14_4.Name = "_Label14_4"
        Me._Label14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_4.Size = New System.Drawing.Size(15, 12)
        Me._Label14_4.TabIndex = 97
        Me._Label14_4.Text = "4"
        Me._Label14_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_3
        '
        Me._Label14_3.BackColor = System.Drawing.Color.Transparent
        Me._Label14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
        Me._Label14_3.Location = New System.Drawing.Point(371, 97)
        Me._Label14_3.Name = "_Label14_3"
        Me._Label14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_3.Size = New System.Drawing.Size(15, 12)
        Me._Label14_3.TabIndex = 96
        Me._Label14_3.Text = "3"
        Me._Label14_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_2
        '
        Me._Label14_2.BackColor = System.Drawing.Color.Transparent
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        Me._Label14_2.Location = New System.Drawing.Point(387, 97)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(15, 12)
        Me._Label14_2.TabIndex = 95
        Me._Label14_2.Text = "2"
        Me._Label14_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_1
        '
        Me._Label14_1.BackColor = System.Drawing.Color.Transparent
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(403, 97)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(15, 12)
        Me._Label14_1.TabIndex = 94
        Me._Label14_1.Text = "1"
        Me._Label14_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label14_0
        '
        Me._Label14_0.BackColor = System.Drawing.Color.Transparent
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(419, 97)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(15, 10)
        Me._Label14_0.TabIndex = 93
        Me._Label14_0.Text = "0"
        Me._Label14_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(17, 2)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(97, 32)
        Me.Image2.TabIndex = 336
        Me.Image2.TabStop = False
        '
        'lblInTitle
        '
        Me.lblInTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblInTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInTitle.ForeColor = System.Drawing.Color.Black
        Me.lblInTitle.Location = New System.Drawing.Point(277, 64)
        Me.lblInTitle.Name = "lblInTitle"
        Me.lblInTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInTitle.Size = New System.Drawing.Size(118, 10)
        Me.lblInTitle.TabIndex = 92
        Me.lblInTitle.Text = "ポート"
        Me.lblInTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(328, 580)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(295, 12)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "Copy Light (C) 2021 Alrelia Technology Corp"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(90, 6)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(444, 24)
        Me._Label1_1.TabIndex = 90
        Me._Label1_1.Text = "－M Ｅｔｈｅｒｎｅｔユニット サポートツール"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSoftVer
        '
        Me.lblSoftVer.BackColor = System.Drawing.Color.Transparent
        Me.lblSoftVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSoftVer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSoftVer.ForeColor = System.Drawing.Color.Black
        Me.lblSoftVer.Location = New System.Drawing.Point(74, 70)
        Me.lblSoftVer.Name = "lblSoftVer"
        Me.lblSoftVer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSoftVer.Size = New System.Drawing.Size(40, 15)
        Me.lblSoftVer.TabIndex = 89
        Me.lblSoftVer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(77, 14)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "バージョン"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 195)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(121, 12)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "子局回線確立ｽｷｬﾝ回数"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(8, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(88, 12)
        Me.Label9.TabIndex = 84
        Me.Label9.Text = "最終子局Ch番号"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(9, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(72, 10)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "モード"
        '
        'EthSecPLb
        '
        Me.EthSecPLb.BackColor = System.Drawing.Color.Transparent
        Me.EthSecPLb.Cursor = System.Windows.Forms.Cursors.Default
        Me.EthSecPLb.ForeColor = System.Drawing.Color.Black
        Me.EthSecPLb.Location = New System.Drawing.Point(25, 229)
        Me.EthSecPLb.Name = "EthSecPLb"
        Me.EthSecPLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EthSecPLb.Size = New System.Drawing.Size(84, 32)
        Me.EthSecPLb.TabIndex = 80
        Me.EthSecPLb.Text = "Ethernet通信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PLC設定"
        Me.EthSecPLb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_31
        '
        Me._lblUID_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_31.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_31, CType(31, Short))
        Me._lblUID_31.Location = New System.Drawing.Point(133, 493)
        Me._lblUID_31.Name = "_lblUID_31"
        Me._lblUID_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_31.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_31.TabIndex = 47
        Me._lblUID_31.Text = "31"
        Me._lblUID_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_30
        '
        Me._lblUID_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_30, CType(30, Short))
        Me._lblUID_30.Location = New System.Drawing.Point(133, 481)
        Me._lblUID_30.Name = "_lblUID_30"
        Me._lblUID_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_30.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_30.TabIndex = 46
        Me._lblUID_30.Text = "30"
        Me._lblUID_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_29
        '
        Me._lblUID_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_29, CType(29, Short))
        Me._lblUID_29.Location = New System.Drawing.Point(133, 469)
        Me._lblUID_29.Name = "_lblUID_29"
        Me._lblUID_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_29.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_29.TabIndex = 45
        Me._lblUID_29.Text = "29"
        Me._lblUID_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_28
        '
        Me._lblUID_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_28, CType(28, Short))
        Me._lblUID_28.Location = New System.Drawing.Point(133, 457)
        Me._lblUID_28.Name = "_lblUID_28"
        Me._lblUID_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_28.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_28.TabIndex = 44
        Me._lblUID_28.Text = "28"
        Me._lblUID_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_27
        '
        Me._lblUID_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_27, CType(27, Short))
        Me._lblUID_27.Location = New System.Drawing.Point(133, 445)
        Me._lblUID_27.Name = "_lblUID_27"
        Me._lblUID_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_27.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_27.TabIndex = 43
        Me._lblUID_27.Text = "27"
        Me._lblUID_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_26
        '
        Me._lblUID_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_26, CType(26, Short))
        Me._lblUID_26.Location = New System.Drawing.Point(133, 433)
        Me._lblUID_26.Name = "_lblUID_26"
        Me._lblUID_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_26.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_26.TabIndex = 42
        Me._lblUID_26.Text = "26"
        Me._lblUID_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_25
        '
        Me._lblUID_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_25, CType(25, Short))
        Me._lblUID_25.Location = New System.Drawing.Point(133, 421)
        Me._lblUID_25.Name = "_lblUID_25"
        Me._lblUID_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_25.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_25.TabIndex = 41
        Me._lblUID_25.Text = "25"
        Me._lblUID_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_24
        '
        Me._lblUID_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_24, CType(24, Short))
        Me._lblUID_24.Location = New System.Drawing.Point(133, 409)
        Me._lblUID_24.Name = "_lblUID_24"
        Me._lblUID_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_24.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_24.TabIndex = 40
        Me._lblUID_24.Text = "24"
        Me._lblUID_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_23
        '
        Me._lblUID_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_23, CType(23, Short))
        Me._lblUID_23.Location = New System.Drawing.Point(133, 393)
        Me._lblUID_23.Name = "_lblUID_23"
        Me._lblUID_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_23.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_23.TabIndex = 39
        Me._lblUID_23.Text = "23"
        Me._lblUID_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_22
        '
        Me._lblUID_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_22, CType(22, Short))
        Me._lblUID_22.Location = New System.Drawing.Point(133, 381)
        Me._lblUID_22.Name = "_lblUID_22"
        Me._lblUID_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_22.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_22.TabIndex = 38
        Me._lblUID_22.Text = "22"
        Me._lblUID_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_21
        '
        Me._lblUID_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_21, CType(21, Short))
        Me._lblUID_21.Location = New System.Drawing.Point(133, 369)
        Me._lblUID_21.Name = "_lblUID_21"
        Me._lblUID_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_21.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_21.TabIndex = 37
        Me._lblUID_21.Text = "21"
        Me._lblUID_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_20
        '
        Me._lblUID_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_20, CType(20, Short))
        Me._lblUID_20.Location = New System.Drawing.Point(133, 357)
        Me._lblUID_20.Name = "_lblUID_20"
        Me._lblUID_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_20.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_20.TabIndex = 36
        Me._lblUID_20.Text = "20"
        Me._lblUID_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_19
        '
        Me._lblUID_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_19, CType(19, Short))
        Me._lblUID_19.Location = New System.Drawing.Point(133, 345)
        Me._lblUID_19.Name = "_lblUID_19"
        Me._lblUID_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_19.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_19.TabIndex = 35
        Me._lblUID_19.Text = "19"
        Me._lblUID_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_18
        '
        Me._lblUID_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_18, CType(18, Short))
        Me._lblUID_18.Location = New System.Drawing.Point(133, 333)
        Me._lblUID_18.Name = "_lblUID_18"
        Me._lblUID_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_18.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_18.TabIndex = 34
        Me._lblUID_18.Text = "18"
        Me._lblUID_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_17
        '
        Me._lblUID_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_17, CType(17, Short))
        Me._lblUID_17.Location = New System.Drawing.Point(133, 321)
        Me._lblUID_17.Name = "_lblUID_17"
        Me._lblUID_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_17.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_17.TabIndex = 33
        Me._lblUID_17.Text = "17"
        Me._lblUID_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_16
        '
        Me._lblUID_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_16, CType(16, Short))
        Me._lblUID_16.Location = New System.Drawing.Point(133, 309)
        Me._lblUID_16.Name = "_lblUID_16"
        Me._lblUID_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_16.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_16.TabIndex = 32
        Me._lblUID_16.Text = "16"
        Me._lblUID_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_15
        '
        Me._lblUID_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_15, CType(15, Short))
        Me._lblUID_15.Location = New System.Drawing.Point(133, 292)
        Me._lblUID_15.Name = "_lblUID_15"
        Me._lblUID_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_15.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_15.TabIndex = 31
        Me._lblUID_15.Text = "15"
        Me._lblUID_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_14
        '
        Me._lblUID_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_14, CType(14, Short))
        Me._lblUID_14.Location = New System.Drawing.Point(133, 281)
        Me._lblUID_14.Name = "_lblUID_14"
        Me._lblUID_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_14.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_14.TabIndex = 30
        Me._lblUID_14.Text = "14"
        Me._lblUID_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_13
        '
        Me._lblUID_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_13, CType(13, Short))
        Me._lblUID_13.Location = New System.Drawing.Point(133, 269)
        Me._lblUID_13.Name = "_lblUID_13"
        Me._lblUID_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_13.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_13.TabIndex = 29
        Me._lblUID_13.Text = "13"
        Me._lblUID_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_12
        '
        Me._lblUID_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_12, CType(12, Short))
        Me._lblUID_12.Location = New System.Drawing.Point(133, 257)
        Me._lblUID_12.Name = "_lblUID_12"
        Me._lblUID_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_12.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_12.TabIndex = 28
        Me._lblUID_12.Text = "12"
        Me._lblUID_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_11
        '
        Me._lblUID_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_11, CType(11, Short))
        Me._lblUID_11.Location = New System.Drawing.Point(133, 245)
        Me._lblUID_11.Name = "_lblUID_11"
        Me._lblUID_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_11.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_11.TabIndex = 27
        Me._lblUID_11.Text = "11"
        Me._lblUID_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_10
        '
        Me._lblUID_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_10, CType(10, Short))
        Me._lblUID_10.Location = New System.Drawing.Point(133, 233)
        Me._lblUID_10.Name = "_lblUID_10"
        Me._lblUID_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_10.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_10.TabIndex = 26
        Me._lblUID_10.Text = "10"
        Me._lblUID_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_9
        '
        Me._lblUID_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_9, CType(9, Short))
        Me._lblUID_9.Location = New System.Drawing.Point(133, 221)
        Me._lblUID_9.Name = "_lblUID_9"
        Me._lblUID_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_9.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_9.TabIndex = 25
        Me._lblUID_9.Text = "9"
        Me._lblUID_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_8
        '
        Me._lblUID_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_8, CType(8, Short))
        Me._lblUID_8.Location = New System.Drawing.Point(133, 209)
        Me._lblUID_8.Name = "_lblUID_8"
        Me._lblUID_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_8.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_8.TabIndex = 24
        Me._lblUID_8.Text = "8"
        Me._lblUID_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_7
        '
        Me._lblUID_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_7, CType(7, Short))
        Me._lblUID_7.Location = New System.Drawing.Point(133, 193)
        Me._lblUID_7.Name = "_lblUID_7"
        Me._lblUID_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_7.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_7.TabIndex = 23
        Me._lblUID_7.Text = "7"
        Me._lblUID_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_6
        '
        Me._lblUID_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_6, CType(6, Short))
        Me._lblUID_6.Location = New System.Drawing.Point(133, 181)
        Me._lblUID_6.Name = "_lblUID_6"
        Me._lblUID_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_6.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_6.TabIndex = 22
        Me._lblUID_6.Text = "6"
        Me._lblUID_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_5
        '
        Me._lblUID_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_5, CType(5, Short))
        Me._lblUID_5.Location = New System.Drawing.Point(133, 169)
        Me._lblUID_5.Name = "_lblUID_5"
        Me._lblUID_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_5.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_5.TabIndex = 21
        Me._lblUID_5.Text = "5"
        Me._lblUID_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_4
        '
        Me._lblUID_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_4, CType(4, Short))
        Me._lblUID_4.Location = New System.Drawing.Point(133, 157)
        Me._lblUID_4.Name = "_lblUID_4"
        Me._lblUID_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_4.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_4.TabIndex = 20
        Me._lblUID_4.Text = "4"
        Me._lblUID_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_3
        '
        Me._lblUID_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_3, CType(3, Short))
        Me._lblUID_3.Location = New System.Drawing.Point(133, 145)
        Me._lblUID_3.Name = "_lblUID_3"
        Me._lblUID_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_3.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_3.TabIndex = 19
        Me._lblUID_3.Text = "3"
        Me._lblUID_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_2
        '
        Me._lblUID_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_2, CType(2, Short))
        Me._lblUID_2.Location = New System.Drawing.Point(133, 133)
        Me._lblUID_2.Name = "_lblUID_2"
        Me._lblUID_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_2.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_2.TabIndex = 18
        Me._lblUID_2.Text = "2"
        Me._lblUID_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_1
        '
        Me._lblUID_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_1, CType(1, Short))
        Me._lblUID_1.Location = New System.Drawing.Point(133, 121)
        Me._lblUID_1.Name = "_lblUID_1"
        Me._lblUID_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_1.Size = New System.Drawing.Size(34, 13)
        Me._lblUID_1.TabIndex = 17
        Me._lblUID_1.Text = "1"
        Me._lblUID_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblUID_0
        '
        Me._lblUID_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblUID_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblUID_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblUID_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblUID_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUID.SetIndex(Me._lblUID_0, CType(0, Short))
        Me._lblUID_0.Location = New System.Drawing.Point(133, 110)
        Me._lblUID_0.Name = "_lblUID_0"
        Me._lblUID_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblUID_0.Size = New System.Drawing.Size(34, 12)
        Me._lblUID_0.TabIndex = 220
        Me._lblUID_0.Text = "0"
        Me._lblUID_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(140, 87)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(21, 17)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Ch"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTxINTV
        '
        Me.lblTxINTV.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblTxINTV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTxINTV.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxINTV.ForeColor = System.Drawing.Color.Black
        Me.lblTxINTV.Location = New System.Drawing.Point(61, 292)
        Me.lblTxINTV.Name = "lblTxINTV"
        Me.lblTxINTV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxINTV.Size = New System.Drawing.Size(39, 14)
        Me.lblTxINTV.TabIndex = 15
        Me.lblTxINTV.Text = "60000"
        Me.lblTxINTV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 294)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(116, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "送信間隔       ms"
        '
        '_lblInPort_1
        '
        Me._lblInPort_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_1, CType(1, Short))
        Me._lblInPort_1.Location = New System.Drawing.Point(170, 109)
        Me._lblInPort_1.Name = "_lblInPort_1"
        Me._lblInPort_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_1.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_1.TabIndex = 79
        Me._lblInPort_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_2
        '
        Me._lblInPort_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_2, CType(2, Short))
        Me._lblInPort_2.Location = New System.Drawing.Point(170, 121)
        Me._lblInPort_2.Name = "_lblInPort_2"
        Me._lblInPort_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_2.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_2.TabIndex = 78
        Me._lblInPort_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_3
        '
        Me._lblInPort_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_3, CType(3, Short))
        Me._lblInPort_3.Location = New System.Drawing.Point(170, 133)
        Me._lblInPort_3.Name = "_lblInPort_3"
        Me._lblInPort_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_3.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_3.TabIndex = 77
        Me._lblInPort_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_4
        '
        Me._lblInPort_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_4, CType(4, Short))
        Me._lblInPort_4.Location = New System.Drawing.Point(170, 145)
        Me._lblInPort_4.Name = "_lblInPort_4"
        Me._lblInPort_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_4.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_4.TabIndex = 76
        Me._lblInPort_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_5
        '
        Me._lblInPort_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_5, CType(5, Short))
        Me._lblInPort_5.Location = New System.Drawing.Point(170, 157)
        Me._lblInPort_5.Name = "_lblInPort_5"
        Me._lblInPort_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_5.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_5.TabIndex = 75
        Me._lblInPort_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_6
        '
        Me._lblInPort_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_6, CType(6, Short))
        Me._lblInPort_6.Location = New System.Drawing.Point(170, 169)
        Me._lblInPort_6.Name = "_lblInPort_6"
        Me._lblInPort_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_6.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_6.TabIndex = 74
        Me._lblInPort_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_7
        '
        Me._lblInPort_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_7, CType(7, Short))
        Me._lblInPort_7.Location = New System.Drawing.Point(170, 181)
        Me._lblInPort_7.Name = "_lblInPort_7"
        Me._lblInPort_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_7.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_7.TabIndex = 73
        Me._lblInPort_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_8
        '
        Me._lblInPort_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_8, CType(8, Short))
        Me._lblInPort_8.Location = New System.Drawing.Point(170, 193)
        Me._lblInPort_8.Name = "_lblInPort_8"
        Me._lblInPort_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_8.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_8.TabIndex = 72
        Me._lblInPort_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_9
        '
        Me._lblInPort_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_9, CType(9, Short))
        Me._lblInPort_9.Location = New System.Drawing.Point(170, 209)
        Me._lblInPort_9.Name = "_lblInPort_9"
        Me._lblInPort_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_9.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_9.TabIndex = 71
        Me._lblInPort_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_10
        '
        Me._lblInPort_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_10, CType(10, Short))
        Me._lblInPort_10.Location = New System.Drawing.Point(170, 221)
        Me._lblInPort_10.Name = "_lblInPort_10"
        Me._lblInPort_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_10.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_10.TabIndex = 70
        Me._lblInPort_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_11
        '
        Me._lblInPort_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_11, CType(11, Short))
        Me._lblInPort_11.Location = New System.Drawing.Point(170, 233)
        Me._lblInPort_11.Name = "_lblInPort_11"
        Me._lblInPort_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_11.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_11.TabIndex = 69
        Me._lblInPort_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_12
        '
        Me._lblInPort_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_12, CType(12, Short))
        Me._lblInPort_12.Location = New System.Drawing.Point(170, 245)
        Me._lblInPort_12.Name = "_lblInPort_12"
        Me._lblInPort_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_12.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_12.TabIndex = 68
        Me._lblInPort_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_13
        '
        Me._lblInPort_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_13, CType(13, Short))
        Me._lblInPort_13.Location = New System.Drawing.Point(170, 257)
        Me._lblInPort_13.Name = "_lblInPort_13"
        Me._lblInPort_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_13.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_13.TabIndex = 67
        Me._lblInPort_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_14
        '
        Me._lblInPort_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_14, CType(14, Short))
        Me._lblInPort_14.Location = New System.Drawing.Point(170, 269)
        Me._lblInPort_14.Name = "_lblInPort_14"
        Me._lblInPort_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_14.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_14.TabIndex = 66
        Me._lblInPort_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_15
        '
        Me._lblInPort_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_15, CType(15, Short))
        Me._lblInPort_15.Location = New System.Drawing.Point(170, 281)
        Me._lblInPort_15.Name = "_lblInPort_15"
        Me._lblInPort_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_15.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_15.TabIndex = 65
        Me._lblInPort_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_16
        '
        Me._lblInPort_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_16, CType(16, Short))
        Me._lblInPort_16.Location = New System.Drawing.Point(170, 293)
        Me._lblInPort_16.Name = "_lblInPort_16"
        Me._lblInPort_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_16.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_16.TabIndex = 64
        Me._lblInPort_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_17
        '
        Me._lblInPort_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInPort.SetIndex(Me._lblInPort_17, CType(17, Short))
        Me._lblInPort_17.Location = New System.Drawing.Point(170, 309)
        Me._lblInPort_17.Name = "_lblInPort_17"
        Me._lblInPort_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_17.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_17.TabIndex = 63
        Me._lblInPort_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblInPort_18
        '
        Me._lblInPort_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblInPort_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_18.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
#End Region
End Class
