Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで必要です。"
    Public WithEvents PictureBox_Label_CenterLine_1 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox_Label_CenterLine_2 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox_Label_CenterLine_4 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox_Label_CenterLine_3 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED15 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox_CommStatus As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED9 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED8 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED7 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED6 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED5 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED4 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED3 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED2 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED1 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED0 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED14 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED13 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED12 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED11 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED10 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED31 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED30 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED29 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED28 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED27 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED26 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED25 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED24 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED23 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED22 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED21 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED20 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED19 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED18 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED17 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED16 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED63 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED62 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED61 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED60 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED59 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED58 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED57 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED56 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED55 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED54 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED53 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED52 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED51 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED50 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED49 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED48 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED47 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED46 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED45 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED44 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED43 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED42 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED41 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED40 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED39 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED38 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED37 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED36 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED35 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED34 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED33 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED32 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED79 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED78 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED77 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED76 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED75 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED74 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED73 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED72 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED71 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED70 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED69 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED68 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED67 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED66 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED65 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED64 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED95 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED94 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED93 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED92 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED91 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED90 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED89 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED88 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED87 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED86 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED85 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED84 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED83 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED82 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED81 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED80 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED111 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED110 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED109 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED108 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED107 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED106 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED105 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED104 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED103 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED102 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED101 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED100 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED99 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED98 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED97 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED96 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED127 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED126 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED125 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED124 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED123 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED122 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED121 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED120 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED119 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED118 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED117 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED116 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED115 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED114 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED113 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED112 As System.Windows.Forms.PictureBox
    Public WithEvents IOPLED191 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me._lblInPort_18.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_18, CType(18, Short))
        Me._lblInPort_18.Location = New System.Drawing.Point(170, 321)
        Me._lblInPort_18.Name = "_lblInPort_18"
        Me._lblInPort_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_18.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_18.TabIndex = 62
        Me._lblInPort_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_19.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_19.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_19, CType(19, Short))
        Me._lblInPort_19.Location = New System.Drawing.Point(170, 333)
        Me._lblInPort_19.Name = "_lblInPort_19"
        Me._lblInPort_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_19.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_19.TabIndex = 61
        Me._lblInPort_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_20.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_20.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_20, CType(20, Short))
        Me._lblInPort_20.Location = New System.Drawing.Point(170, 345)
        Me._lblInPort_20.Name = "_lblInPort_20"
        Me._lblInPort_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_20.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_20.TabIndex = 60
        Me._lblInPort_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_21.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_21.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_21, CType(21, Short))
        Me._lblInPort_21.Location = New System.Drawing.Point(170, 357)
        Me._lblInPort_21.Name = "_lblInPort_21"
        Me._lblInPort_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_21.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_21.TabIndex = 59
        Me._lblInPort_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_22.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_22.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_22, CType(22, Short))
        Me._lblInPort_22.Location = New System.Drawing.Point(170, 369)
        Me._lblInPort_22.Name = "_lblInPort_22"
        Me._lblInPort_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_22.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_22.TabIndex = 58
        Me._lblInPort_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_23.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_23.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_23, CType(23, Short))
        Me._lblInPort_23.Location = New System.Drawing.Point(170, 381)
        Me._lblInPort_23.Name = "_lblInPort_23"
        Me._lblInPort_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_23.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_23.TabIndex = 57
        Me._lblInPort_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_24.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_24.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_24, CType(24, Short))
        Me._lblInPort_24.Location = New System.Drawing.Point(170, 393)
        Me._lblInPort_24.Name = "_lblInPort_24"
        Me._lblInPort_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_24.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_24.TabIndex = 50
        Me._lblInPort_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_25.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_25.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_25, CType(25, Short))
        Me._lblInPort_25.Location = New System.Drawing.Point(170, 409)
        Me._lblInPort_25.Name = "_lblInPort_25"
        Me._lblInPort_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_25.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_25.TabIndex = 56
        Me._lblInPort_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_26.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_26.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_26, CType(26, Short))
        Me._lblInPort_26.Location = New System.Drawing.Point(170, 421)
        Me._lblInPort_26.Name = "_lblInPort_26"
        Me._lblInPort_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_26.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_26.TabIndex = 55
        Me._lblInPort_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_27.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_27.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_27, CType(27, Short))
        Me._lblInPort_27.Location = New System.Drawing.Point(170, 433)
        Me._lblInPort_27.Name = "_lblInPort_27"
        Me._lblInPort_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_27.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_27.TabIndex = 54
        Me._lblInPort_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_28.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_28.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_28, CType(28, Short))
        Me._lblInPort_28.Location = New System.Drawing.Point(170, 445)
        Me._lblInPort_28.Name = "_lblInPort_28"
        Me._lblInPort_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_28.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_28.TabIndex = 53
        Me._lblInPort_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_29.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_29.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_29, CType(29, Short))
        Me._lblInPort_29.Location = New System.Drawing.Point(170, 457)
        Me._lblInPort_29.Name = "_lblInPort_29"
        Me._lblInPort_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_29.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_29.TabIndex = 52
        Me._lblInPort_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_30.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_30.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_30, CType(30, Short))
        Me._lblInPort_30.Location = New System.Drawing.Point(170, 469)
        Me._lblInPort_30.Name = "_lblInPort_30"
        Me._lblInPort_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_30.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_30.TabIndex = 51
        Me._lblInPort_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_31.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_31.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_31, CType(31, Short))
        Me._lblInPort_31.Location = New System.Drawing.Point(170, 481)
        Me._lblInPort_31.Name = "_lblInPort_31"
        Me._lblInPort_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_31.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_31.TabIndex = 49
        Me._lblInPort_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lblInPort_32.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me._lblInPort_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lblInPort_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblInPort_32.ForeColor = System.Drawing.Color.FromArgb(0, 192, 0)
        Me.lblInPort.SetIndex(Me._lblInPort_32, CType(32, Short))
        Me._lblInPort_32.Location = New System.Drawing.Point(170, 493)
        Me._lblInPort_32.Name = "_lblInPort_32"
        Me._lblInPort_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblInPort_32.Size = New System.Drawing.Size(266, 13)
        Me._lblInPort_32.TabIndex = 48
        Me._lblInPort_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label15_0.BackColor = System.Drawing.Color.Transparent
        Me._Label15_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Location = New System.Drawing.Point(3, 87)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_0.Size = New System.Drawing.Size(127, 134)
        Me._Label15_0.TabIndex = 213
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(166, 82)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(273, 430)
        Me.Label25.TabIndex = 216
        Me._Label15_2.BackColor = System.Drawing.Color.Transparent
        Me._Label15_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Location = New System.Drawing.Point(7, 326)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_2.Size = New System.Drawing.Size(119, 91)
        Me._Label15_2.TabIndex = 230
        Me._Label15_2.Text = "多重ユニット"
        Me._Label15_1.BackColor = System.Drawing.Color.Transparent
        Me._Label15_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        Me._Label15_1.Location = New System.Drawing.Point(3, 222)
        Me._Label15_1.Name = "_Label15_1"
        Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_1.Size = New System.Drawing.Size(127, 261)
        Me._Label15_1.TabIndex = 227
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(133, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(405, 458)
        Me.Label23.TabIndex = 214
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(133, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(405, 251)
        Me.Label22.TabIndex = 311
        Me.Label22.Visible = False
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(540, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(252, 458)
        Me.Label27.TabIndex = 218
        Me.PictureBox_Label_CenterLine_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Label_CenterLine_1.Location = New System.Drawing.Point(303, 110)
        Me.PictureBox_Label_CenterLine_1.Name = "PictureBox_Label_CenterLine_1"
        Me.PictureBox_Label_CenterLine_1.Size = New System.Drawing.Size(1, 95)
        Me.PictureBox_Label_CenterLine_1.TabIndex = 340
        Me.PictureBox_Label_CenterLine_1.TabStop = False
        Me.PictureBox_Label_CenterLine_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Label_CenterLine_2.Location = New System.Drawing.Point(303, 210)
        Me.PictureBox_Label_CenterLine_2.Name = "PictureBox_Label_CenterLine_2"
        Me.PictureBox_Label_CenterLine_2.Size = New System.Drawing.Size(1, 95)
        Me.PictureBox_Label_CenterLine_2.TabIndex = 341
        Me.PictureBox_Label_CenterLine_2.TabStop = False
        Me.PictureBox_Label_CenterLine_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Label_CenterLine_4.Location = New System.Drawing.Point(303, 410)
        Me.PictureBox_Label_CenterLine_4.Name = "PictureBox_Label_CenterLine_4"
        Me.PictureBox_Label_CenterLine_4.Size = New System.Drawing.Size(1, 95)
        Me.PictureBox_Label_CenterLine_4.TabIndex = 343
        Me.PictureBox_Label_CenterLine_4.TabStop = False
        Me.PictureBox_Label_CenterLine_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Label_CenterLine_3.Location = New System.Drawing.Point(303, 310)
        Me.PictureBox_Label_CenterLine_3.Name = "PictureBox_Label_CenterLine_3"
        Me.PictureBox_Label_CenterLine_3.Size = New System.Drawing.Size(1, 95)
        Me.PictureBox_Label_CenterLine_3.TabIndex = 344
        Me.PictureBox_Label_CenterLine_3.TabStop = False
        Me.IOPLED15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED15.Location = New System.Drawing.Point(176, 111)
        Me.IOPLED15.Name = "IOPLED15"
        Me.IOPLED15.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED15.TabIndex = 852
        Me.IOPLED15.TabStop = False
        Me.PictureBox_CommStatus.BackColor = System.Drawing.Color.White
        Me.PictureBox_CommStatus.Location = New System.Drawing.Point(796, 523)
        Me.PictureBox_CommStatus.Name = "PictureBox_CommStatus"
        Me.PictureBox_CommStatus.Size = New System.Drawing.Size(113, 57)
        Me.PictureBox_CommStatus.TabIndex = 875
        Me.PictureBox_CommStatus.TabStop = False
        Me.IOPLED9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED9.Location = New System.Drawing.Point(272, 111)
        Me.IOPLED9.Name = "IOPLED9"
        Me.IOPLED9.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED9.TabIndex = 888
        Me.IOPLED9.TabStop = False
        Me.IOPLED8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED8.Location = New System.Drawing.Point(288, 111)
        Me.IOPLED8.Name = "IOPLED8"
        Me.IOPLED8.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED8.TabIndex = 887
        Me.IOPLED8.TabStop = False
        Me.IOPLED7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED7.Location = New System.Drawing.Point(308, 111)
        Me.IOPLED7.Name = "IOPLED7"
        Me.IOPLED7.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED7.TabIndex = 886
        Me.IOPLED7.TabStop = False
        Me.IOPLED6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED6.Location = New System.Drawing.Point(324, 111)
        Me.IOPLED6.Name = "IOPLED6"
        Me.IOPLED6.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED6.TabIndex = 889
        Me.IOPLED6.TabStop = False
        Me.IOPLED5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED5.Location = New System.Drawing.Point(340, 111)
        Me.IOPLED5.Name = "IOPLED5"
        Me.IOPLED5.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED5.TabIndex = 892
        Me.IOPLED5.TabStop = False
        Me.IOPLED4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED4.Location = New System.Drawing.Point(356, 111)
        Me.IOPLED4.Name = "IOPLED4"
        Me.IOPLED4.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED4.TabIndex = 891
        Me.IOPLED4.TabStop = False
        Me.IOPLED3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED3.Location = New System.Drawing.Point(372, 111)
        Me.IOPLED3.Name = "IOPLED3"
        Me.IOPLED3.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED3.TabIndex = 890
        Me.IOPLED3.TabStop = False
        Me.IOPLED2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED2.Location = New System.Drawing.Point(388, 111)
        Me.IOPLED2.Name = "IOPLED2"
        Me.IOPLED2.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED2.TabIndex = 885
        Me.IOPLED2.TabStop = False
        Me.IOPLED1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED1.Location = New System.Drawing.Point(404, 111)
        Me.IOPLED1.Name = "IOPLED1"
        Me.IOPLED1.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED1.TabIndex = 879
        Me.IOPLED1.TabStop = False
        Me.IOPLED0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED0.Location = New System.Drawing.Point(420, 111)
        Me.IOPLED0.Name = "IOPLED0"
        Me.IOPLED0.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED0.TabIndex = 878
        Me.IOPLED0.TabStop = False
        Me.IOPLED14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED14.Location = New System.Drawing.Point(192, 111)
        Me.IOPLED14.Name = "IOPLED14"
        Me.IOPLED14.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED14.TabIndex = 880
        Me.IOPLED14.TabStop = False
        Me.IOPLED13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED13.Location = New System.Drawing.Point(208, 111)
        Me.IOPLED13.Name = "IOPLED13"
        Me.IOPLED13.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED13.TabIndex = 884
        Me.IOPLED13.TabStop = False
        Me.IOPLED12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED12.Location = New System.Drawing.Point(224, 111)
        Me.IOPLED12.Name = "IOPLED12"
        Me.IOPLED12.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED12.TabIndex = 883
        Me.IOPLED12.TabStop = False
        Me.IOPLED11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED11.Location = New System.Drawing.Point(240, 111)
        Me.IOPLED11.Name = "IOPLED11"
        Me.IOPLED11.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED11.TabIndex = 882
        Me.IOPLED11.TabStop = False
        Me.IOPLED10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED10.Location = New System.Drawing.Point(256, 111)
        Me.IOPLED10.Name = "IOPLED10"
        Me.IOPLED10.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED10.TabIndex = 881
        Me.IOPLED10.TabStop = False
        Me.IOPLED31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED31.Location = New System.Drawing.Point(176, 123)
        Me.IOPLED31.Name = "IOPLED31"
        Me.IOPLED31.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED31.TabIndex = 903
        Me.IOPLED31.TabStop = False
        Me.IOPLED30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED30.Location = New System.Drawing.Point(192, 123)
        Me.IOPLED30.Name = "IOPLED30"
        Me.IOPLED30.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED30.TabIndex = 904
        Me.IOPLED30.TabStop = False
        Me.IOPLED29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED29.Location = New System.Drawing.Point(208, 123)
        Me.IOPLED29.Name = "IOPLED29"
        Me.IOPLED29.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED29.TabIndex = 901
        Me.IOPLED29.TabStop = False
        Me.IOPLED28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED28.Location = New System.Drawing.Point(224, 123)
        Me.IOPLED28.Name = "IOPLED28"
        Me.IOPLED28.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED28.TabIndex = 902
        Me.IOPLED28.TabStop = False
        Me.IOPLED27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED27.Location = New System.Drawing.Point(240, 123)
        Me.IOPLED27.Name = "IOPLED27"
        Me.IOPLED27.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED27.TabIndex = 907
        Me.IOPLED27.TabStop = False
        Me.IOPLED26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED26.Location = New System.Drawing.Point(256, 123)
        Me.IOPLED26.Name = "IOPLED26"
        Me.IOPLED26.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED26.TabIndex = 908
        Me.IOPLED26.TabStop = False
        Me.IOPLED25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED25.Location = New System.Drawing.Point(272, 123)
        Me.IOPLED25.Name = "IOPLED25"
        Me.IOPLED25.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED25.TabIndex = 905
        Me.IOPLED25.TabStop = False
        Me.IOPLED24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED24.Location = New System.Drawing.Point(288, 123)
        Me.IOPLED24.Name = "IOPLED24"
        Me.IOPLED24.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED24.TabIndex = 906
        Me.IOPLED24.TabStop = False
        Me.IOPLED23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED23.Location = New System.Drawing.Point(308, 123)
        Me.IOPLED23.Name = "IOPLED23"
        Me.IOPLED23.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED23.TabIndex = 895
        Me.IOPLED23.TabStop = False
        Me.IOPLED22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED22.Location = New System.Drawing.Point(324, 123)
        Me.IOPLED22.Name = "IOPLED22"
        Me.IOPLED22.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED22.TabIndex = 896
        Me.IOPLED22.TabStop = False
        Me.IOPLED21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED21.Location = New System.Drawing.Point(340, 123)
        Me.IOPLED21.Name = "IOPLED21"
        Me.IOPLED21.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED21.TabIndex = 893
        Me.IOPLED21.TabStop = False
        Me.IOPLED20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED20.Location = New System.Drawing.Point(356, 123)
        Me.IOPLED20.Name = "IOPLED20"
        Me.IOPLED20.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED20.TabIndex = 894
        Me.IOPLED20.TabStop = False
        Me.IOPLED19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED19.Location = New System.Drawing.Point(372, 123)
        Me.IOPLED19.Name = "IOPLED19"
        Me.IOPLED19.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED19.TabIndex = 899
        Me.IOPLED19.TabStop = False
        Me.IOPLED18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED18.Location = New System.Drawing.Point(388, 123)
        Me.IOPLED18.Name = "IOPLED18"
        Me.IOPLED18.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED18.TabIndex = 900
        Me.IOPLED18.TabStop = False
        Me.IOPLED17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED17.Location = New System.Drawing.Point(404, 123)
        Me.IOPLED17.Name = "IOPLED17"
        Me.IOPLED17.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED17.TabIndex = 897
        Me.IOPLED17.TabStop = False
        Me.IOPLED16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED16.Location = New System.Drawing.Point(420, 123)
        Me.IOPLED16.Name = "IOPLED16"
        Me.IOPLED16.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED16.TabIndex = 898
        Me.IOPLED16.TabStop = False
        Me.IOPLED63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED63.Location = New System.Drawing.Point(176, 147)
        Me.IOPLED63.Name = "IOPLED63"
        Me.IOPLED63.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED63.TabIndex = 930
        Me.IOPLED63.TabStop = False
        Me.IOPLED62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED62.Location = New System.Drawing.Point(192, 147)
        Me.IOPLED62.Name = "IOPLED62"
        Me.IOPLED62.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED62.TabIndex = 929
        Me.IOPLED62.TabStop = False
        Me.IOPLED61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED61.Location = New System.Drawing.Point(208, 147)
        Me.IOPLED61.Name = "IOPLED61"
        Me.IOPLED61.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED61.TabIndex = 932
        Me.IOPLED61.TabStop = False
        Me.IOPLED60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED60.Location = New System.Drawing.Point(224, 147)
        Me.IOPLED60.Name = "IOPLED60"
        Me.IOPLED60.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED60.TabIndex = 931
        Me.IOPLED60.TabStop = False
        Me.IOPLED59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED59.Location = New System.Drawing.Point(240, 147)
        Me.IOPLED59.Name = "IOPLED59"
        Me.IOPLED59.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED59.TabIndex = 926
        Me.IOPLED59.TabStop = False
        Me.IOPLED58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED58.Location = New System.Drawing.Point(256, 147)
        Me.IOPLED58.Name = "IOPLED58"
        Me.IOPLED58.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED58.TabIndex = 925
        Me.IOPLED58.TabStop = False
        Me.IOPLED57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED57.Location = New System.Drawing.Point(272, 147)
        Me.IOPLED57.Name = "IOPLED57"
        Me.IOPLED57.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED57.TabIndex = 928
        Me.IOPLED57.TabStop = False
        Me.IOPLED56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED56.Location = New System.Drawing.Point(288, 147)
        Me.IOPLED56.Name = "IOPLED56"
        Me.IOPLED56.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED56.TabIndex = 927
        Me.IOPLED56.TabStop = False
        Me.IOPLED55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED55.Location = New System.Drawing.Point(308, 147)
        Me.IOPLED55.Name = "IOPLED55"
        Me.IOPLED55.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED55.TabIndex = 938
        Me.IOPLED55.TabStop = False
        Me.IOPLED54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED54.Location = New System.Drawing.Point(324, 147)
        Me.IOPLED54.Name = "IOPLED54"
        Me.IOPLED54.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED54.TabIndex = 937
        Me.IOPLED54.TabStop = False
        Me.IOPLED53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED53.Location = New System.Drawing.Point(340, 147)
        Me.IOPLED53.Name = "IOPLED53"
        Me.IOPLED53.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED53.TabIndex = 940
        Me.IOPLED53.TabStop = False
        Me.IOPLED52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED52.Location = New System.Drawing.Point(356, 147)
        Me.IOPLED52.Name = "IOPLED52"
        Me.IOPLED52.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED52.TabIndex = 939
        Me.IOPLED52.TabStop = False
        Me.IOPLED51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED51.Location = New System.Drawing.Point(372, 147)
        Me.IOPLED51.Name = "IOPLED51"
        Me.IOPLED51.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED51.TabIndex = 934
        Me.IOPLED51.TabStop = False
        Me.IOPLED50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED50.Location = New System.Drawing.Point(388, 147)
        Me.IOPLED50.Name = "IOPLED50"
        Me.IOPLED50.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED50.TabIndex = 933
        Me.IOPLED50.TabStop = False
        Me.IOPLED49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED49.Location = New System.Drawing.Point(404, 147)
        Me.IOPLED49.Name = "IOPLED49"
        Me.IOPLED49.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED49.TabIndex = 936
        Me.IOPLED49.TabStop = False
        Me.IOPLED48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED48.Location = New System.Drawing.Point(420, 147)
        Me.IOPLED48.Name = "IOPLED48"
        Me.IOPLED48.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED48.TabIndex = 935
        Me.IOPLED48.TabStop = False
        Me.IOPLED47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED47.Location = New System.Drawing.Point(176, 135)
        Me.IOPLED47.Name = "IOPLED47"
        Me.IOPLED47.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED47.TabIndex = 914
        Me.IOPLED47.TabStop = False
        Me.IOPLED46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED46.Location = New System.Drawing.Point(192, 135)
        Me.IOPLED46.Name = "IOPLED46"
        Me.IOPLED46.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED46.TabIndex = 913
        Me.IOPLED46.TabStop = False
        Me.IOPLED45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED45.Location = New System.Drawing.Point(208, 135)
        Me.IOPLED45.Name = "IOPLED45"
        Me.IOPLED45.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED45.TabIndex = 916
        Me.IOPLED45.TabStop = False
        Me.IOPLED44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED44.Location = New System.Drawing.Point(224, 135)
        Me.IOPLED44.Name = "IOPLED44"
        Me.IOPLED44.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED44.TabIndex = 915
        Me.IOPLED44.TabStop = False
        Me.IOPLED43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED43.Location = New System.Drawing.Point(240, 135)
        Me.IOPLED43.Name = "IOPLED43"
        Me.IOPLED43.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED43.TabIndex = 910
        Me.IOPLED43.TabStop = False
        Me.IOPLED42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED42.Location = New System.Drawing.Point(256, 135)
        Me.IOPLED42.Name = "IOPLED42"
        Me.IOPLED42.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED42.TabIndex = 909
        Me.IOPLED42.TabStop = False
        Me.IOPLED41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED41.Location = New System.Drawing.Point(272, 135)
        Me.IOPLED41.Name = "IOPLED41"
        Me.IOPLED41.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED41.TabIndex = 912
        Me.IOPLED41.TabStop = False
        Me.IOPLED40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED40.Location = New System.Drawing.Point(288, 135)
        Me.IOPLED40.Name = "IOPLED40"
        Me.IOPLED40.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED40.TabIndex = 911
        Me.IOPLED40.TabStop = False
        Me.IOPLED39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED39.Location = New System.Drawing.Point(308, 135)
        Me.IOPLED39.Name = "IOPLED39"
        Me.IOPLED39.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED39.TabIndex = 922
        Me.IOPLED39.TabStop = False
        Me.IOPLED38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED38.Location = New System.Drawing.Point(324, 135)
        Me.IOPLED38.Name = "IOPLED38"
        Me.IOPLED38.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED38.TabIndex = 921
        Me.IOPLED38.TabStop = False
        Me.IOPLED37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED37.Location = New System.Drawing.Point(340, 135)
        Me.IOPLED37.Name = "IOPLED37"
        Me.IOPLED37.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED37.TabIndex = 924
        Me.IOPLED37.TabStop = False
        Me.IOPLED36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED36.Location = New System.Drawing.Point(356, 135)
        Me.IOPLED36.Name = "IOPLED36"
        Me.IOPLED36.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED36.TabIndex = 923
        Me.IOPLED36.TabStop = False
        Me.IOPLED35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED35.Location = New System.Drawing.Point(372, 135)
        Me.IOPLED35.Name = "IOPLED35"
        Me.IOPLED35.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED35.TabIndex = 918
        Me.IOPLED35.TabStop = False
        Me.IOPLED34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED34.Location = New System.Drawing.Point(388, 135)
        Me.IOPLED34.Name = "IOPLED34"
        Me.IOPLED34.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED34.TabIndex = 917
        Me.IOPLED34.TabStop = False
        Me.IOPLED33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED33.Location = New System.Drawing.Point(404, 135)
        Me.IOPLED33.Name = "IOPLED33"
        Me.IOPLED33.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED33.TabIndex = 920
        Me.IOPLED33.TabStop = False
        Me.IOPLED32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED32.Location = New System.Drawing.Point(420, 135)
        Me.IOPLED32.Name = "IOPLED32"
        Me.IOPLED32.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED32.TabIndex = 919
        Me.IOPLED32.TabStop = False
        Me.IOPLED79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED79.Location = New System.Drawing.Point(176, 159)
        Me.IOPLED79.Name = "IOPLED79"
        Me.IOPLED79.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED79.TabIndex = 951
        Me.IOPLED79.TabStop = False
        Me.IOPLED78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED78.Location = New System.Drawing.Point(192, 159)
        Me.IOPLED78.Name = "IOPLED78"
        Me.IOPLED78.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED78.TabIndex = 952
        Me.IOPLED78.TabStop = False
        Me.IOPLED77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED77.Location = New System.Drawing.Point(208, 159)
        Me.IOPLED77.Name = "IOPLED77"
        Me.IOPLED77.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED77.TabIndex = 949
        Me.IOPLED77.TabStop = False
        Me.IOPLED76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED76.Location = New System.Drawing.Point(224, 159)
        Me.IOPLED76.Name = "IOPLED76"
        Me.IOPLED76.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED76.TabIndex = 950
        Me.IOPLED76.TabStop = False
        Me.IOPLED75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED75.Location = New System.Drawing.Point(240, 159)
        Me.IOPLED75.Name = "IOPLED75"
        Me.IOPLED75.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED75.TabIndex = 955
        Me.IOPLED75.TabStop = False
        Me.IOPLED74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED74.Location = New System.Drawing.Point(256, 159)
        Me.IOPLED74.Name = "IOPLED74"
        Me.IOPLED74.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED74.TabIndex = 956
        Me.IOPLED74.TabStop = False
        Me.IOPLED73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED73.Location = New System.Drawing.Point(272, 159)
        Me.IOPLED73.Name = "IOPLED73"
        Me.IOPLED73.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED73.TabIndex = 953
        Me.IOPLED73.TabStop = False
        Me.IOPLED72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED72.Location = New System.Drawing.Point(288, 159)
        Me.IOPLED72.Name = "IOPLED72"
        Me.IOPLED72.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED72.TabIndex = 954
        Me.IOPLED72.TabStop = False
        Me.IOPLED71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED71.Location = New System.Drawing.Point(308, 159)
        Me.IOPLED71.Name = "IOPLED71"
        Me.IOPLED71.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED71.TabIndex = 943
        Me.IOPLED71.TabStop = False
        Me.IOPLED70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED70.Location = New System.Drawing.Point(324, 159)
        Me.IOPLED70.Name = "IOPLED70"
        Me.IOPLED70.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED70.TabIndex = 944
        Me.IOPLED70.TabStop = False
        Me.IOPLED69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED69.Location = New System.Drawing.Point(340, 159)
        Me.IOPLED69.Name = "IOPLED69"
        Me.IOPLED69.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED69.TabIndex = 941
        Me.IOPLED69.TabStop = False
        Me.IOPLED68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED68.Location = New System.Drawing.Point(356, 159)
        Me.IOPLED68.Name = "IOPLED68"
        Me.IOPLED68.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED68.TabIndex = 942
        Me.IOPLED68.TabStop = False
        Me.IOPLED67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED67.Location = New System.Drawing.Point(372, 159)
        Me.IOPLED67.Name = "IOPLED67"
        Me.IOPLED67.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED67.TabIndex = 947
        Me.IOPLED67.TabStop = False
        Me.IOPLED66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED66.Location = New System.Drawing.Point(388, 159)
        Me.IOPLED66.Name = "IOPLED66"
        Me.IOPLED66.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED66.TabIndex = 948
        Me.IOPLED66.TabStop = False
        Me.IOPLED65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED65.Location = New System.Drawing.Point(404, 159)
        Me.IOPLED65.Name = "IOPLED65"
        Me.IOPLED65.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED65.TabIndex = 945
        Me.IOPLED65.TabStop = False
        Me.IOPLED64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED64.Location = New System.Drawing.Point(420, 159)
        Me.IOPLED64.Name = "IOPLED64"
        Me.IOPLED64.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED64.TabIndex = 946
        Me.IOPLED64.TabStop = False
        Me.IOPLED95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED95.Location = New System.Drawing.Point(176, 171)
        Me.IOPLED95.Name = "IOPLED95"
        Me.IOPLED95.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED95.TabIndex = 967
        Me.IOPLED95.TabStop = False
        Me.IOPLED94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED94.Location = New System.Drawing.Point(192, 171)
        Me.IOPLED94.Name = "IOPLED94"
        Me.IOPLED94.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED94.TabIndex = 968
        Me.IOPLED94.TabStop = False
        Me.IOPLED93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED93.Location = New System.Drawing.Point(208, 171)
        Me.IOPLED93.Name = "IOPLED93"
        Me.IOPLED93.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED93.TabIndex = 965
        Me.IOPLED93.TabStop = False
        Me.IOPLED92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED92.Location = New System.Drawing.Point(224, 171)
        Me.IOPLED92.Name = "IOPLED92"
        Me.IOPLED92.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED92.TabIndex = 966
        Me.IOPLED92.TabStop = False
        Me.IOPLED91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED91.Location = New System.Drawing.Point(240, 171)
        Me.IOPLED91.Name = "IOPLED91"
        Me.IOPLED91.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED91.TabIndex = 971
        Me.IOPLED91.TabStop = False
        Me.IOPLED90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED90.Location = New System.Drawing.Point(256, 171)
        Me.IOPLED90.Name = "IOPLED90"
        Me.IOPLED90.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED90.TabIndex = 972
        Me.IOPLED90.TabStop = False
        Me.IOPLED89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED89.Location = New System.Drawing.Point(272, 171)
        Me.IOPLED89.Name = "IOPLED89"
        Me.IOPLED89.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED89.TabIndex = 969
        Me.IOPLED89.TabStop = False
        Me.IOPLED88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED88.Location = New System.Drawing.Point(288, 171)
        Me.IOPLED88.Name = "IOPLED88"
        Me.IOPLED88.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED88.TabIndex = 970
        Me.IOPLED88.TabStop = False
        Me.IOPLED87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED87.Location = New System.Drawing.Point(308, 171)
        Me.IOPLED87.Name = "IOPLED87"
        Me.IOPLED87.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED87.TabIndex = 959
        Me.IOPLED87.TabStop = False
        Me.IOPLED86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED86.Location = New System.Drawing.Point(324, 171)
        Me.IOPLED86.Name = "IOPLED86"
        Me.IOPLED86.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED86.TabIndex = 960
        Me.IOPLED86.TabStop = False
        Me.IOPLED85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED85.Location = New System.Drawing.Point(340, 171)
        Me.IOPLED85.Name = "IOPLED85"
        Me.IOPLED85.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED85.TabIndex = 957
        Me.IOPLED85.TabStop = False
        Me.IOPLED84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED84.Location = New System.Drawing.Point(356, 171)
        Me.IOPLED84.Name = "IOPLED84"
        Me.IOPLED84.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED84.TabIndex = 958
        Me.IOPLED84.TabStop = False
        Me.IOPLED83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED83.Location = New System.Drawing.Point(372, 171)
        Me.IOPLED83.Name = "IOPLED83"
        Me.IOPLED83.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED83.TabIndex = 963
        Me.IOPLED83.TabStop = False
        Me.IOPLED82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED82.Location = New System.Drawing.Point(388, 171)
        Me.IOPLED82.Name = "IOPLED82"
        Me.IOPLED82.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED82.TabIndex = 964
        Me.IOPLED82.TabStop = False
        Me.IOPLED81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED81.Location = New System.Drawing.Point(404, 171)
        Me.IOPLED81.Name = "IOPLED81"
        Me.IOPLED81.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED81.TabIndex = 961
        Me.IOPLED81.TabStop = False
        Me.IOPLED80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED80.Location = New System.Drawing.Point(420, 171)
        Me.IOPLED80.Name = "IOPLED80"
        Me.IOPLED80.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED80.TabIndex = 962
        Me.IOPLED80.TabStop = False
        Me.IOPLED111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED111.Location = New System.Drawing.Point(176, 183)
        Me.IOPLED111.Name = "IOPLED111"
        Me.IOPLED111.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED111.TabIndex = 983
        Me.IOPLED111.TabStop = False
        Me.IOPLED110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED110.Location = New System.Drawing.Point(192, 183)
        Me.IOPLED110.Name = "IOPLED110"
        Me.IOPLED110.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED110.TabIndex = 984
        Me.IOPLED110.TabStop = False
        Me.IOPLED109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED109.Location = New System.Drawing.Point(208, 183)
        Me.IOPLED109.Name = "IOPLED109"
        Me.IOPLED109.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED109.TabIndex = 981
        Me.IOPLED109.TabStop = False
        Me.IOPLED108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED108.Location = New System.Drawing.Point(224, 183)
        Me.IOPLED108.Name = "IOPLED108"
        Me.IOPLED108.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED108.TabIndex = 982
        Me.IOPLED108.TabStop = False
        Me.IOPLED107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED107.Location = New System.Drawing.Point(240, 183)
        Me.IOPLED107.Name = "IOPLED107"
        Me.IOPLED107.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED107.TabIndex = 987
        Me.IOPLED107.TabStop = False
        Me.IOPLED106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED106.Location = New System.Drawing.Point(256, 183)
        Me.IOPLED106.Name = "IOPLED106"
        Me.IOPLED106.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED106.TabIndex = 988
        Me.IOPLED106.TabStop = False
        Me.IOPLED105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED105.Location = New System.Drawing.Point(272, 183)
        Me.IOPLED105.Name = "IOPLED105"
        Me.IOPLED105.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED105.TabIndex = 985
        Me.IOPLED105.TabStop = False
        Me.IOPLED104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED104.Location = New System.Drawing.Point(288, 183)
        Me.IOPLED104.Name = "IOPLED104"
        Me.IOPLED104.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED104.TabIndex = 986
        Me.IOPLED104.TabStop = False
        Me.IOPLED103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED103.Location = New System.Drawing.Point(308, 183)
        Me.IOPLED103.Name = "IOPLED103"
        Me.IOPLED103.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED103.TabIndex = 975
        Me.IOPLED103.TabStop = False
        Me.IOPLED102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED102.Location = New System.Drawing.Point(324, 183)
        Me.IOPLED102.Name = "IOPLED102"
        Me.IOPLED102.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED102.TabIndex = 976
        Me.IOPLED102.TabStop = False
        Me.IOPLED101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED101.Location = New System.Drawing.Point(340, 183)
        Me.IOPLED101.Name = "IOPLED101"
        Me.IOPLED101.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED101.TabIndex = 973
        Me.IOPLED101.TabStop = False
        Me.IOPLED100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED100.Location = New System.Drawing.Point(356, 183)
        Me.IOPLED100.Name = "IOPLED100"
        Me.IOPLED100.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED100.TabIndex = 974
        Me.IOPLED100.TabStop = False
        Me.IOPLED99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED99.Location = New System.Drawing.Point(372, 183)
        Me.IOPLED99.Name = "IOPLED99"
        Me.IOPLED99.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED99.TabIndex = 979
        Me.IOPLED99.TabStop = False
        Me.IOPLED98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED98.Location = New System.Drawing.Point(388, 183)
        Me.IOPLED98.Name = "IOPLED98"
        Me.IOPLED98.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED98.TabIndex = 980
        Me.IOPLED98.TabStop = False
        Me.IOPLED97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED97.Location = New System.Drawing.Point(404, 183)
        Me.IOPLED97.Name = "IOPLED97"
        Me.IOPLED97.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED97.TabIndex = 977
        Me.IOPLED97.TabStop = False
        Me.IOPLED96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED96.Location = New System.Drawing.Point(420, 183)
        Me.IOPLED96.Name = "IOPLED96"
        Me.IOPLED96.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED96.TabIndex = 978
        Me.IOPLED96.TabStop = False
        Me.IOPLED127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED127.Location = New System.Drawing.Point(176, 195)
        Me.IOPLED127.Name = "IOPLED127"
        Me.IOPLED127.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED127.TabIndex = 999
        Me.IOPLED127.TabStop = False
        Me.IOPLED126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED126.Location = New System.Drawing.Point(192, 195)
        Me.IOPLED126.Name = "IOPLED126"
        Me.IOPLED126.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED126.TabIndex = 1000
        Me.IOPLED126.TabStop = False
        Me.IOPLED125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED125.Location = New System.Drawing.Point(208, 195)
        Me.IOPLED125.Name = "IOPLED125"
        Me.IOPLED125.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED125.TabIndex = 997
        Me.IOPLED125.TabStop = False
        Me.IOPLED124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED124.Location = New System.Drawing.Point(224, 195)
        Me.IOPLED124.Name = "IOPLED124"
        Me.IOPLED124.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED124.TabIndex = 998
        Me.IOPLED124.TabStop = False
        Me.IOPLED123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED123.Location = New System.Drawing.Point(240, 195)
        Me.IOPLED123.Name = "IOPLED123"
        Me.IOPLED123.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED123.TabIndex = 1003
        Me.IOPLED123.TabStop = False
        Me.IOPLED122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED122.Location = New System.Drawing.Point(256, 195)
        Me.IOPLED122.Name = "IOPLED122"
        Me.IOPLED122.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED122.TabIndex = 1004
        Me.IOPLED122.TabStop = False
        Me.IOPLED121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED121.Location = New System.Drawing.Point(272, 195)
        Me.IOPLED121.Name = "IOPLED121"
        Me.IOPLED121.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED121.TabIndex = 1001
        Me.IOPLED121.TabStop = False
        Me.IOPLED120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED120.Location = New System.Drawing.Point(288, 195)
        Me.IOPLED120.Name = "IOPLED120"
        Me.IOPLED120.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED120.TabIndex = 1002
        Me.IOPLED120.TabStop = False
        Me.IOPLED119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED119.Location = New System.Drawing.Point(308, 195)
        Me.IOPLED119.Name = "IOPLED119"
        Me.IOPLED119.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED119.TabIndex = 991
        Me.IOPLED119.TabStop = False
        Me.IOPLED118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED118.Location = New System.Drawing.Point(324, 195)
        Me.IOPLED118.Name = "IOPLED118"
        Me.IOPLED118.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED118.TabIndex = 992
        Me.IOPLED118.TabStop = False
        Me.IOPLED117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED117.Location = New System.Drawing.Point(340, 195)
        Me.IOPLED117.Name = "IOPLED117"
        Me.IOPLED117.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED117.TabIndex = 989
        Me.IOPLED117.TabStop = False
        Me.IOPLED116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED116.Location = New System.Drawing.Point(356, 195)
        Me.IOPLED116.Name = "IOPLED116"
        Me.IOPLED116.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED116.TabIndex = 990
        Me.IOPLED116.TabStop = False
        Me.IOPLED115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED115.Location = New System.Drawing.Point(372, 195)
        Me.IOPLED115.Name = "IOPLED115"
        Me.IOPLED115.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED115.TabIndex = 995
        Me.IOPLED115.TabStop = False
        Me.IOPLED114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED114.Location = New System.Drawing.Point(388, 195)
        Me.IOPLED114.Name = "IOPLED114"
        Me.IOPLED114.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED114.TabIndex = 996
        Me.IOPLED114.TabStop = False
        Me.IOPLED113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED113.Location = New System.Drawing.Point(404, 195)
        Me.IOPLED113.Name = "IOPLED113"
        Me.IOPLED113.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED113.TabIndex = 993
        Me.IOPLED113.TabStop = False
        Me.IOPLED112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED112.Location = New System.Drawing.Point(420, 195)
        Me.IOPLED112.Name = "IOPLED112"
        Me.IOPLED112.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED112.TabIndex = 994
        Me.IOPLED112.TabStop = False
        Me.IOPLED191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IOPLED191.Location = New System.Drawing.Point(176, 247)
        Me.IOPLED191.Name = "IOPLED191"
        Me.IOPLED191.Size = New System.Drawing.Size(11, 11)
        Me.IOPLED191.TabIndex = 1026
        Me.IOPLED191.TabStop = False
    End Sub
#End Region
End Class
