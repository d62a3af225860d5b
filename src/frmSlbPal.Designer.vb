<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSlbPal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents Cmbbox_TX As System.Windows.Forms.ComboBox
    Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
    Public WithEvents SlbCHselBt As System.Windows.Forms.Button
    Public WithEvents Rsg2Comb As System.Windows.Forms.ComboBox
    Public WithEvents Cmbbox_RX As System.Windows.Forms.ComboBox
    Public WithEvents ChText As System.Windows.Forms.TextBox
    Public WithEvents Cmbbox_model As System.Windows.Forms.ComboBox
    Public WithEvents HnENTBt As System.Windows.Forms.Button
    Public WithEvents Label_TX As System.Windows.Forms.Label
    Public WithEvents Label_RX As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents ParDtCoLb As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSlbPal))
        Me.Cmbbox_TX = New System.Windows.Forms.ComboBox()
        Me.VScroll1 = New System.Windows.Forms.VScrollBar()
        Me.SlbCHselBt = New System.Windows.Forms.Button()
        Me.Rsg2Comb = New System.Windows.Forms.ComboBox()
        Me.Cmbbox_RX = New System.Windows.Forms.ComboBox()
        Me.ChText = New System.Windows.Forms.TextBox()
        Me.Cmbbox_model = New System.Windows.Forms.ComboBox()
        Me.HnENTBt = New System.Windows.Forms.Button()
        Me.Label_TX = New System.Windows.Forms.Label()
        Me.Label_RX = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.ParDtCoLb = New System.Windows.Forms.Label()
        Me.Label_bitONOFF = New System.Windows.Forms.Label()
        Me.Label_ErrorOccurrence = New System.Windows.Forms.Label()
        Me.Label_model = New System.Windows.Forms.Label()
        Me.Label_channel = New System.Windows.Forms.Label()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cmbbox_TX
        '
        Me.Cmbbox_TX.BackColor = System.Drawing.SystemColors.Window
        Me.Cmbbox_TX.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmbbox_TX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmbbox_TX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmbbox_TX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cmbbox_TX.Location = New System.Drawing.Point(106, 99)
        Me.Cmbbox_TX.Name = "Cmbbox_TX"
        Me.Cmbbox_TX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmbbox_TX.Size = New System.Drawing.Size(105, 20)
        Me.Cmbbox_TX.TabIndex = 14
        '
        'VScroll1
        '
        Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.LargeChange = 1
        Me.VScroll1.Location = New System.Drawing.Point(111, 9)
        Me.VScroll1.Maximum = 127
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(20, 25)
        Me.VScroll1.TabIndex = 1
        Me.VScroll1.TabStop = True
        Me.VScroll1.Value = 1
        '
        'SlbCHselBt
        '
        Me.SlbCHselBt.BackColor = System.Drawing.SystemColors.Control
        Me.SlbCHselBt.Cursor = System.Windows.Forms.Cursors.Default
        Me.SlbCHselBt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SlbCHselBt.Location = New System.Drawing.Point(141, 8)
        Me.SlbCHselBt.Name = "SlbCHselBt"
        Me.SlbCHselBt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SlbCHselBt.Size = New System.Drawing.Size(88, 32)
        Me.SlbCHselBt.TabIndex = 2
        Me.SlbCHselBt.Text = "ﾁｬﾈﾙ選択"
        Me.SlbCHselBt.UseVisualStyleBackColor = False
        Me.SlbCHselBt.Visible = False
        '
        'Rsg2Comb
        '
        Me.Rsg2Comb.BackColor = System.Drawing.SystemColors.Window
        Me.Rsg2Comb.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rsg2Comb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Rsg2Comb.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rsg2Comb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Rsg2Comb.Location = New System.Drawing.Point(364, 89)
        Me.Rsg2Comb.Name = "Rsg2Comb"
        Me.Rsg2Comb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rsg2Comb.Size = New System.Drawing.Size(47, 20)
        Me.Rsg2Comb.TabIndex = 5
        '
        'Cmbbox_RX
        '
        Me.Cmbbox_RX.BackColor = System.Drawing.SystemColors.Window
        Me.Cmbbox_RX.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmbbox_RX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmbbox_RX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmbbox_RX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cmbbox_RX.Location = New System.Drawing.Point(106, 73)
        Me.Cmbbox_RX.Name = "Cmbbox_RX"
        Me.Cmbbox_RX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmbbox_RX.Size = New System.Drawing.Size(105, 20)
        Me.Cmbbox_RX.TabIndex = 4
        '
        'ChText
        '
        Me.ChText.AcceptsReturn = True
        Me.ChText.BackColor = System.Drawing.SystemColors.Window
        Me.ChText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ChText.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.ChText.Location = New System.Drawing.Point(78, 13)
        Me.ChText.MaxLength = 0
        Me.ChText.Name = "ChText"
        Me.ChText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChText.Size = New System.Drawing.Size(33, 19)
        Me.ChText.TabIndex = 0
        Me.ChText.Text = "0"
        Me.ChText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cmbbox_model
        '
        Me.Cmbbox_model.BackColor = System.Drawing.SystemColors.Window
        Me.Cmbbox_model.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmbbox_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmbbox_model.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmbbox_model.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cmbbox_model.Location = New System.Drawing.Point(78, 47)
        Me.Cmbbox_model.Name = "Cmbbox_model"
        Me.Cmbbox_model.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmbbox_model.Size = New System.Drawing.Size(106, 20)
        Me.Cmbbox_model.TabIndex = 3
        '
        'HnENTBt
        '
        Me.HnENTBt.BackColor = System.Drawing.SystemColors.Control
        Me.HnENTBt.Cursor = System.Windows.Forms.Cursors.Default
        Me.HnENTBt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HnENTBt.Location = New System.Drawing.Point(295, 9)
        Me.HnENTBt.Name = "HnENTBt"
        Me.HnENTBt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HnENTBt.Size = New System.Drawing.Size(88, 32)
        Me.HnENTBt.TabIndex = 6
        Me.HnENTBt.Text = "登録"
        Me.HnENTBt.UseVisualStyleBackColor = False
        '
        'Label_TX
        '
        Me.Label_TX.BackColor = System.Drawing.Color.Transparent
        Me.Label_TX.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_TX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TX.Location = New System.Drawing.Point(76, 100)
        Me.Label_TX.Name = "Label_TX"
        Me.Label_TX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_TX.Size = New System.Drawing.Size(32, 19)
        Me.Label_TX.TabIndex = 16
        Me.Label_TX.Text = "送信"
        Me.Label_TX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_RX
        '
        Me.Label_RX.BackColor = System.Drawing.Color.Transparent
        Me.Label_RX.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_RX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RX.Location = New System.Drawing.Point(74, 73)
        Me.Label_RX.Name = "Label_RX"
        Me.Label_RX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_RX.Size = New System.Drawing.Size(34, 21)
        Me.Label_RX.TabIndex = 15
        Me.Label_RX.Text = "受信"
        Me.Label_RX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(159, 126)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(108, 37)
        Me.Image1.TabIndex = 17
        Me.Image1.TabStop = False
        '
        'ParDtCoLb
        '
        Me.ParDtCoLb.BackColor = System.Drawing.Color.Transparent
        Me.ParDtCoLb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ParDtCoLb.Cursor = System.Windows.Forms.Cursors.Default
        Me.ParDtCoLb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ParDtCoLb.Location = New System.Drawing.Point(2, -1)
        Me.ParDtCoLb.Name = "ParDtCoLb"
        Me.ParDtCoLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ParDtCoLb.Size = New System.Drawing.Size(416, 124)
        Me.ParDtCoLb.TabIndex = 9
        '
        'Label_bitONOFF
        '
        Me.Label_bitONOFF.AutoSize = True
        Me.Label_bitONOFF.Location = New System.Drawing.Point(240, 92)
        Me.Label_bitONOFF.Name = "Label_bitONOFF"
        Me.Label_bitONOFF.Size = New System.Drawing.Size(118, 12)
        Me.Label_bitONOFF.TabIndex = 18
        Me.Label_bitONOFF.Text = "ビットON/OFF 2連照合"
        '
        'Label_ErrorOccurrence
        '
        Me.Label_ErrorOccurrence.AutoSize = True
        Me.Label_ErrorOccurrence.Location = New System.Drawing.Point(7, 88)
        Me.Label_ErrorOccurrence.Name = "Label_ErrorOccurrence"
        Me.Label_ErrorOccurrence.Size = New System.Drawing.Size(65, 12)
        Me.Label_ErrorOccurrence.TabIndex = 19
        Me.Label_ErrorOccurrence.Text = "異常発生時"
        '
        'Label_model
        '
        Me.Label_model.AutoSize = True
        Me.Label_model.Location = New System.Drawing.Point(14, 52)
        Me.Label_model.Name = "Label_model"
        Me.Label_model.Size = New System.Drawing.Size(29, 12)
        Me.Label_model.TabIndex = 20
        Me.Label_model.Text = "機種"
        '
        'Label_channel
        '
        Me.Label_channel.BackColor = System.Drawing.Color.Transparent
        Me.Label_channel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_channel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_channel.Location = New System.Drawing.Point(9, 18)
        Me.Label_channel.Name = "Label_channel"
        Me.Label_channel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_channel.Size = New System.Drawing.Size(49, 17)
        Me.Label_channel.TabIndex = 22
        Me.Label_channel.Text = "チャネル"
        Me.Label_channel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSlbPal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(420, 166)
        Me.Controls.Add(Me.Label_channel)
        Me.Controls.Add(Me.Label_model)
        Me.Controls.Add(Me.Label_ErrorOccurrence)
        Me.Controls.Add(Me.Label_bitONOFF)
        Me.Controls.Add(Me.Cmbbox_TX)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.SlbCHselBt)
        Me.Controls.Add(Me.Rsg2Comb)
        Me.Controls.Add(Me.Cmbbox_RX)
        Me.Controls.Add(Me.ChText)
        Me.Controls.Add(Me.Cmbbox_model)
        Me.Controls.Add(Me.HnENTBt)
        Me.Controls.Add(Me.Label_TX)
        Me.Controls.Add(Me.Label_RX)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.ParDtCoLb)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(337, 85)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSlbPal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "子局機能設定"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_bitONOFF As System.Windows.Forms.Label
    Friend WithEvents Label_ErrorOccurrence As System.Windows.Forms.Label
    Friend WithEvents Label_model As System.Windows.Forms.Label
    Public WithEvents Label_channel As System.Windows.Forms.Label
End Class
