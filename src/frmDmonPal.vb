Option Strict Off
Option Explicit On
''' <summary>
''' Received-data monitoring conditions: ToLnDmAr holds 256 conditions of two words. A condition
''' whose first word is below &amp;H100 is unset (PrDtCoCHK).
''' </summary>
Friend Class frmDmonPal
	Inherits System.Windows.Forms.Form

	'対象条件番号 (0～255)
	Dim RQno As Short

	''' <summary>
	''' The box shows the condition number from 1, while RQno and the scroll bar count from 0, so
	''' "1" is condition 0 and "256" is condition 255.
	''' </summary>
	Public WithEvents ChText As New System.Windows.Forms.TextBox
	Public WithEvents VScroll1 As New System.Windows.Forms.VScrollBar
	Public WithEvents Word0Text As New System.Windows.Forms.TextBox
	Public WithEvents Word1Text As New System.Windows.Forms.TextBox
	Public WithEvents HnENTBt As New System.Windows.Forms.Button
	Public WithEvents ParDtCoLb As New System.Windows.Forms.Label

	Public Sub New()
		MyBase.New()
		Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		frmTolPal.AddRow(Me, "条件番号 (1～256)", ChText, 0)
		frmTolPal.AddRow(Me, "ワード1 (16進)", Word0Text, 1)
		frmTolPal.AddRow(Me, "ワード2 (16進)", Word1Text, 2)
		VScroll1.SetBounds(305, 9, 20, 25)
		' With LargeChange 1, dragging the bar can reach Maximum itself, because WinForms stops
		' user scrolling at Maximum - LargeChange + 1.
		VScroll1.Maximum = SLBCHMAX * 2 + 1
		VScroll1.LargeChange = 1
		HnENTBt.Text = "登録"
		HnENTBt.SetBounds(330, 9, 88, 32)
		ParDtCoLb.SetBounds(9, 102, 300, 20)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {VScroll1, HnENTBt, ParDtCoLb})
		Me.ClientSize = New System.Drawing.Size(430, 130)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "受信データ監視設定"
	End Sub

	Private Sub frmDmonPal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The count of set conditions is worked out before the first display, so the label under
		' the boxes is current from the start.
		PrDtCoCHK()
		ChText.Text = "1"
		DmonPalDSP()
	End Sub

	''' <summary>
	''' Shows the words of the chosen condition and the number of conditions set.
	''' </summary>
	Private Sub DmonPalDSP()
		' Text that IsDigit rejects, or a number out of range, changes nothing, so RQno and the
		' boxes keep the last accepted condition. The digit check comes first so that CDbl is not
		' given text it cannot convert.
		If IsDigit(ChText.Text) = False Then Exit Sub
		If CDbl(ChText.Text) < 1 Or CDbl(ChText.Text) > 256 Then
			MsgBox("条件番号は1～256の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
			Exit Sub
		End If
		' For example, "5" gives RQno 4, and the scroll bar is moved to 4 to match.
		RQno = CShort(ChText.Text) - 1
		VScroll1.Value = RQno
		' Hex adds no leading zeros, so "000" is put in front and the last four characters are
		' kept: &H1A becomes "0001A" and then "001A".
		Word0Text.Text = Microsoft.VisualBasic.Right("000" & Hex(ToLnDmAr(RQno, 0)), 4)
		Word1Text.Text = Microsoft.VisualBasic.Right("000" & Hex(ToLnDmAr(RQno, 1)), 4)
		ParDtCoLb.Text = "設定済み条件数 " & PrDtCo
	End Sub

	Private Sub ChText_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChText.Leave
		DmonPalDSP()
	End Sub

	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		' NewValue counts from 0, so 1 is added before the number is checked and shown like a
		' typed number.
		ChText.Text = CStr(eventArgs.NewValue + 1)
		DmonPalDSP()
	End Sub

	Public Sub HnENTBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HnENTBt.Click
		'登録ボタン押下
		If IsHex(Word0Text.Text) = False Then Exit Sub
		If IsHex(Word1Text.Text) = False Then Exit Sub
		' Four hex digits keep each word between 0 and &HFFFF, so "1FFFF" is refused before
		' anything is stored.
		If Len(Word0Text.Text) > 4 Or Len(Word1Text.Text) > 4 Then
			MsgBox("入力範囲は 16進 4桁です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
			Exit Sub
		End If

		' Both words go into condition RQno, the last one DmonPalDSP accepted. A word 0 below
		' &H100, such as "00FF", still leaves the condition unset.
		ToLnDmAr(RQno, 0) = Convert.ToInt32(Word0Text.Text, 16)
		ToLnDmAr(RQno, 1) = Convert.ToInt32(Word1Text.Text, 16)
		' The count is redone after storing, so that a condition that has just become set or unset
		' shows in the label.
		PrDtCoCHK()

		' The change is marked as not yet written to the unit: OLE colour &HFF is red, and frmMon
		' compares Command1's colour with 255 when it decides whether to show the cancel button.
		ToLnPalChgFl = 1
		frmMon.Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		ToLPalDSP()
		' Showing the condition again pads the boxes back to four digits and updates the count.
		DmonPalDSP()
	End Sub
End Class
