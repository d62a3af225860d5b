Option Strict Off
Option Explicit On
Partial Friend Class frmMon
	Inherits System.Windows.Forms.Form

#Region "Form"

	Private Sub frmMon_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		MakePictureArray()
		MakeLabelByteArray()
		' Offline mode shows this label in place of 子局機能設定; OflStop hides it again.
		Label_SlaveSetting.Visible = False

		DspTpComb.Items.Clear()
		DspTpComb.Items.Add("送信データ")
		DspTpComb.Items.Add("受信データ(ラッチ)")
		DspTpComb.Items.Add("エラー")
		DspTpComb.Items.Add("監視条件成立フラグ")
		DspTpComb.SelectedIndex = 0

		MonLEDchDSP()
		ToLPalDSP()
		InitializedFLG = True
	End Sub

	Private Sub frmMon_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		If LEDReDspFLG Then
			LEDReDspFLG = False
			ToLPalDSP()
			showLEDdata()
		End If
	End Sub

	Private Sub frmMon_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Main's loop sees this, leaves and calls EndApp.
		GoodbyKiss = True
	End Sub

#End Region

#Region "Com"

	Public Sub ComConn()
		If ComCheck() = False Then Exit Sub
		If Not Com1.PortOpen Then
			Com1.CommPort = ComPortNum
			Com1.RThreshold = 1
			Try
				Com1.PortOpen = True
			Catch ex As Exception
				DispCommStatus(0)
				Exit Sub
			End Try
		End If
		' DoCom runs the link only while UaTRXFlg is not 0.
		UaTRXFlg = 1
		DispCommStatus(1)
	End Sub

	Public Sub CloseComPort()
		If Com1.PortOpen Then
			Com1.PortOpen = False
		End If
		UaTRXFlg = 0
		DispCommStatus(0)
	End Sub

	''' <summary>
	''' 1 shows the link as connected; 0 as not connected, with the "接続する" button.
	''' </summary>
	Public Sub DispCommStatus(ByVal Connected As Short)
		If Connected = 1 Then
			Label_CommStatus.Text = "COM" & ComPortNum & " 接続中"
			PictureBox_CommStatus.BackColor = ColorTranslator.FromOle(&HC0FFC0)
			TolConeBtn.Visible = False
		Else
			Label_CommStatus.Text = "未接続"
			PictureBox_CommStatus.BackColor = ColorTranslator.FromOle(&HC0C0FF)
			TolConeBtn.Visible = True
			TolConeBtn.BringToFront()
		End If
	End Sub

	''' <summary>
	''' Collects a reply into UaRXbuf. DoCom clears RcvStep before each send, so the first bytes
	''' after it start a new reply; the reply is whole (RcvStep 2) at its CR LF.
	''' </summary>
	Private Sub Com1_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Com1.OnComm
		If Com1.CommEvent <> AxMSCommLib.AxMSComm.comEvReceive Then Exit Sub
		If RcvStep = 0 Then
			UaRXbuf = ""
			RcvStep = 1
		End If
		UaRXbuf = UaRXbuf & Com1.Input
		If RcvStep = 1 And Microsoft.VisualBasic.Right(UaRXbuf, 2) = vbCrLf Then
			RcvStep = 2
			tmrRcvTimeout.Enabled = False
		End If
	End Sub

	Private Sub tmrRcvTimeout_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrRcvTimeout.Tick
		tmrRcvTimeout.Enabled = False
		TolUaRXTmO = 1
		TolUaRXTmCo = TolUaRXTmCo + 1
	End Sub

	Private Sub tmrRedrawMon_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrRedrawMon.Tick
		If ToLnDSPmode = 1 Or SlbATCmod = 2 Then
			TolUatxRQ = 1
		End If
		If OflMode = 2 Then
			OfltimRQ = 1
		End If
	End Sub

	Private Sub TolConeBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TolConeBtn.Click
		CloseComPort()
		ComConn()
	End Sub

	''' <summary>
	''' Unit type and software version from request 16; version 100 shows as 1.00.
	''' </summary>
	Public Sub MonPalDtDSP()
		LblTolType.Text = CStr(TolType)
		lblSoftVer.Text = VB6.Format(TolSoftVer / 100, "0.00")
	End Sub

	''' <summary>
	''' Shows the setting buttons again, after monitoring or the automatic slave setting.
	''' </summary>
	Public Sub SetingEna()
		SetSettingButtons(True)
	End Sub

	Private Sub SetSettingButtons(ByVal Shown As Boolean)
		Command1.Visible = Shown
		TolPalRdBtn.Visible = Shown
		ToLPalBtn.Visible = Shown
		EthSecPBtn.Visible = Shown
		SlbPaBtn.Visible = Shown
		ToLnDmonPal.Visible = Shown
		cmdToolPref.Visible = Shown
		FileOpnBtn.Visible = Shown
		FileRBtn.Visible = Shown
		Btn_FileWrite.Visible = Shown
	End Sub

	Private Sub TolPalRdBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TolPalRdBtn.Click
		ComConn()
		If OflMode = 2 Then
			' ﾕﾆｯﾄｽﾃｰﾀｽ設定送信: boxes 0, 1 and 7 are bits 0 to 2 of UnitStatus.
			UnitStatus = UnitStatus And Not 7S
			If UnSTOfChk(0).CheckState = CheckState.Checked Then UnitStatus = UnitStatus Or 1S
			If UnSTOfChk(1).CheckState = CheckState.Checked Then UnitStatus = UnitStatus Or 2S
			If UnSTOfChk(7).CheckState = CheckState.Checked Then UnitStatus = UnitStatus Or 4S
			OFLUaTX(9)
			Exit Sub
		End If
		If UntWtchk() = False Then Exit Sub
		TolComCfl = 1
		QueueSettingsRead()
	End Sub

	''' <summary>
	''' Queues the reads of the unit's settings (requests 21 to 24).
	''' </summary>
	Private Sub QueueSettingsRead()
		OFLUaTX(21)
		OFLUaTX(22)
		OFLUaTX(23)
		OFLUaTX(24)
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		ComConn()
		If Not Com1.PortOpen Then Exit Sub
		TolComCfl = 2
		OFLUaTX(1)
		OFLUaTX(2)
		OFLUaTX(3)
		OFLUaTX(4)
		Command1.BackColor = ColorTranslator.FromOle(&HC0C0C0)
		TolFlcansBtn.Visible = (ColorTranslator.ToOle(Btn_FileWrite.BackColor) = 255)
	End Sub

	Private Sub EmDspBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EmDspBtn.Click
		TolAbnrmDspFl = 1
		frmAlmDisp.ShowDialog()
	End Sub

#End Region

#Region "monitoring"

	Private Sub StartMonitoring()
		Button_Mon.Text = "モニタ停止"
		SetSettingButtons(False)
		TolFlcansBtn.Visible = False
		Label11.Visible = True
		UnitSTTx.Visible = True
		tmrRedrawMon.Enabled = True
		showLEDdata()
	End Sub

	Private Sub StopMonitoring()
		Button_Mon.Text = "モニタ開始"
		Label11.Visible = False
		UnitSTTx.Visible = False
		SetingEna()
	End Sub

	Private Sub DspTpComb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DspTpComb.SelectedIndexChanged, DspTpComb.TextChanged
		If DspTpComb.SelectedIndex < 0 Then Exit Sub
		ToLnDspSb = DspTpComb.SelectedIndex
		showLEDdata()
	End Sub

	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
		' 32 channels a page.
		ToLnDSPno = eventArgs.NewValue \ MaxKoNum
		MonLEDchDSP()
		ToLPalDSP()
		showLEDdata()
	End Sub

	''' <summary>
	''' A byte box edited by the user (not written by the program, OFLWdsVlrs 1) marks the word data
	''' as changed.
	''' </summary>
	Private Sub TextBox_HiByteArray_changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If OFLWdsVlrs = 0 Then OFLWordDchg = 1
	End Sub

	Private Sub TextBox_LoByteArray_changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If OFLWdsVlrs = 0 Then OFLWordDchg = 1
	End Sub

	''' <summary>
	''' Two hex characters to a byte: "1A" gives 26.
	''' </summary>
	Private Function ASC2toByHex(ByVal hh As String) As Integer
		ASC2toByHex = CInt(hxdchk(Mid(hh, 1, 1))) * 16 + CInt(hxdchk(Mid(hh, 2, 1)))
	End Function

	''' <summary>
	''' The form and the blinds over it take the colour that offline mode (or its end) asks for.
	''' </summary>
	Public Sub ChangeLabelColor(ByVal co As Integer)
		Me.BackColor = ColorTranslator.FromOle(co)
		Label_BlindPortUnder.BackColor = ColorTranslator.FromOle(co)
		Label_BlindSlaveSetting.BackColor = ColorTranslator.FromOle(co)
	End Sub

#End Region

#Region "Settings"

	Private Sub SlbPaBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SlbPaBtn.Click
		SlbChDt = 0
		frmSlbPal.ShowDialog()
		ToLPalDSP()
	End Sub

	''' <summary>
	''' A click on a station row opens the slave settings for that row (SlbChDt = 128 + row).
	''' </summary>
	Private Sub OpenSlbPalRow(ByVal Index As Short)
		If Not (SlbPaBtn.Visible And SlbPaBtn.Enabled) Then Exit Sub
		SlbChDt = 128 + Index
		frmSlbPal.ShowDialog()
		ToLPalDSP()
	End Sub

	Private Sub SType_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SType.Click
		OpenSlbPalRow(SType.GetIndex(eventSender))
	End Sub

	Private Sub EMjSelLb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EMjSelLb.Click
		OpenSlbPalRow(EMjSelLb.GetIndex(eventSender))
	End Sub

	Private Sub lblRsg2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblRsg2.Click
		OpenSlbPalRow(lblRsg2.GetIndex(eventSender))
	End Sub

	Private Sub EthSecPBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EthSecPBtn.Click
		frmEtherPal.ShowDialog()
		ToLPalDSP()
	End Sub

	''' <summary>
	''' 多重設定, or in offline mode: OflMode 1 (the unit is in mode 2) starts it, and ｵﾌﾗｲﾝ停止
	''' ends it.
	''' </summary>
	Private Sub ToLPalBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToLPalBtn.Click
		Select Case OflMode
			Case 0
				frmTolPal.ShowDialog()
			Case 1
				OflStart()
			Case Else
				OflStop()
		End Select
	End Sub

	Private Sub ToLnDmonPal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToLnDmonPal.Click
		frmDmonPal.ShowDialog()
	End Sub

	Private Sub TolFlcansBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TolFlcansBtn.Click
		If UntWtchk() = False Then Exit Sub
		' The changes are dropped: the marks go and the unit's own settings are read again.
		ToLnPalChgFl = 0
		Command1.BackColor = ColorTranslator.FromOle(&HC0C0C0)
		Btn_FileWrite.BackColor = ColorTranslator.FromOle(&HC0C0C0)
		TolFlcansBtn.Visible = False
		ComConn()
		QueueSettingsRead()
	End Sub

	Private Sub cmdToolPref_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdToolPref.Click
		Dim PortText As String
		ComCheck()
		PortText = InputBox(DlgPtext & vbCrLf & "通信COMポート番号を入力して下さい", "ｻﾎﾟｰﾄﾂｰﾙ設定", CStr(ComPortNum))
		If PortText = "" Then Exit Sub
		If IsDigit(PortText) = False Then Exit Sub
		If Len(PortText) > 2 Then
			MsgBox("COMポート番号は99以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
			Exit Sub
		End If
		CloseComPort()
		ComPortNum = CShort(PortText)
		SaveCom(My.Application.Info.DirectoryPath & ComFile)
		ComConn()
	End Sub

#End Region

#Region "File"

	Private Sub FileOpnBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FileOpnBtn.Click
		If CommonDialog1Open.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			FileText.Text = CommonDialog1Open.FileName
		End If
	End Sub

	Private Sub FileRBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FileRBtn.Click
		If UntWtchk() = False Then Exit Sub
		If LoadPref(FileText.Text) <> "" Then
			' The file's settings are not in the unit yet.
			Command1.BackColor = ColorTranslator.FromOle(&HFF)
		End If
		PrDtCoCHK()
		ToLPalDSP()
		showLEDdata()
	End Sub

	Private Sub Btn_FileWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_FileWrite.Click
		If SavePref(FileText.Text) <> "" Then
			ToLnPalChgFl = 0
			Btn_FileWrite.BackColor = ColorTranslator.FromOle(&HC0C0C0)
			TolFlcansBtn.Visible = (ColorTranslator.ToOle(Command1.BackColor) = 255)
		End If
	End Sub

#End Region

End Class
