Option Strict Off
Option Explicit On
''' <summary>
''' Multiplex settings: mode (TolmodVr), last channel (EndADDVr), speed type (ToltypeVr), link
''' scans (LineEstVr) and the run method (TolRes(1)), with the meanings of SavePref's rows.
''' </summary>
Friend Class frmTolPal
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The item order matters: the chosen index is stored as TolmodVr, so 0 is no master function,
	''' 1 is master function and 2 is offline.
	''' </summary>
	Public WithEvents Cmbbox_mode As New System.Windows.Forms.ComboBox
	Public WithEvents EndADDText As New System.Windows.Forms.TextBox
	Public WithEvents Cmbbox_type As New System.Windows.Forms.ComboBox
	Public WithEvents LineEstText As New System.Windows.Forms.TextBox
	Public WithEvents Cmbbox_drive As New System.Windows.Forms.ComboBox
	Public WithEvents HnENTBt As New System.Windows.Forms.Button

	Public Sub New()
		MyBase.New()
		Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		' Row n puts its caption at y 12 + 30n and its box at y 9 + 30n, so the five rows end with
		' the drive box at y 129, inside the 166-high client area.
		AddRow("モード", Cmbbox_mode, 0)
		AddRow("最終子局Ch番号 (0～255)", EndADDText, 1)
		AddRow("多重伝送速度", Cmbbox_type, 2)
		AddRow("子局回線確立ｽｷｬﾝ回数 (0～1000)", LineEstText, 3)
		AddRow("多重運転方法", Cmbbox_drive, 4)
		Cmbbox_mode.Items.AddRange(New Object() {"マスタ機能 無", "マスタ機能 有", "オフライン(模擬動作)"})
		Cmbbox_type.Items.AddRange(New Object() {"H-Type", "L-Type", "C-Type"})
		Cmbbox_drive.Items.AddRange(New Object() {"常時運転", "ｼｽﾃﾑﾚｼﾞｽﾀで制御"})
		HnENTBt.Text = "登録"
		HnENTBt.SetBounds(305, 9, 88, 32)
		Me.Controls.Add(HnENTBt)
		Me.ClientSize = New System.Drawing.Size(405, 166)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "多重設定"
	End Sub

	Private Sub AddRow(ByVal Caption As String, ByVal Box As System.Windows.Forms.Control, ByVal Row As Short)
		AddRow(Me, Caption, Box, Row)
	End Sub

	''' <summary>
	''' One row of a settings view: its caption, and the box (a combo box is a drop-down list).
	''' </summary>
	Friend Shared Sub AddRow(ByVal Owner As System.Windows.Forms.Form, ByVal Caption As String, ByVal Box As System.Windows.Forms.Control, ByVal Row As Short)
		Dim Label As New System.Windows.Forms.Label
		Label.Text = Caption
		' The caption sits 3 pixels lower than its box so the texts line up, and it ends at x 194,
		' just before the box starts at 195.
		Label.SetBounds(9, 12 + Row * 30, 185, 20)
		Box.SetBounds(195, 9 + Row * 30, 105, 20)
		If TypeOf Box Is System.Windows.Forms.ComboBox Then
			' A drop-down list accepts only listed items, so SelectedIndex is always an item index
			' or -1.
			CType(Box, System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		End If
		Owner.Controls.Add(Label)
		Owner.Controls.Add(Box)
	End Sub

	Private Sub frmTolPal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' TolmodVr and ToltypeVr must be 0 to 2, because SelectedIndex throws for an index outside
		' the items.
		Cmbbox_mode.SelectedIndex = TolmodVr
		EndADDText.Text = CStr(EndADDVr)
		Cmbbox_type.SelectedIndex = ToltypeVr
		LineEstText.Text = CStr(LineEstVr)
		' Any TolRes(1) other than 0 shows as "ｼｽﾃﾑﾚｼﾞｽﾀで制御", and saving writes back only 0 or 1.
		If TolRes(1) = 0 Then
			Cmbbox_drive.SelectedIndex = 0
		Else
			Cmbbox_drive.SelectedIndex = 1
		End If
	End Sub

	Public Sub HnENTBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HnENTBt.Click
		'登録ボタン押下
		If IsDigit(EndADDText.Text) = False Then Exit Sub
		' For example, "255" passes and "256" brings up the message. Each digit check comes before
		' its CDbl so that CDbl gets only digit text.
		If CDbl(EndADDText.Text) > 255 Then
			MsgBox("最終子局Ch番号は255以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
			Exit Sub
		End If
		If IsDigit(LineEstText.Text) = False Then Exit Sub
		If CDbl(LineEstText.Text) > 1000 Then
			MsgBox("子局回線確立ｽｷｬﾝ回数は1000以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
			Exit Sub
		End If

		' Every box is checked before anything is stored, so a refused entry leaves all the
		' settings as they were.
		TolmodVr = Cmbbox_mode.SelectedIndex
		EndADDVr = CShort(EndADDText.Text)
		ToltypeVr = Cmbbox_type.SelectedIndex
		LineEstVr = CInt(LineEstText.Text)
		' The drive combo box's index is stored directly as the run method: 0 is always running, 1
		' is control by the system register.
		TolRes(1) = Cmbbox_drive.SelectedIndex

		' As in the monitoring-conditions dialog, the settings are marked changed and Command1
		' turns red until they are sent.
		ToLnPalChgFl = 1
		frmMon.Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		ToLPalDSP()
		' The dialog closes only after storing; refused input keeps it open so the user can
		' correct it.
		Me.Close()
	End Sub
End Class
