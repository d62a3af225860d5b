' Lets the user view and edit the function setting of one slave-station channel (0 to 127) held in
' the shared word array SlbStDtVr. Each 16-bit word holds two channels: an even channel in the low
' byte and an odd one in the high byte. In each byte the low three bits hold the station type, and
' bits &H80, &H20 and &H40 hold receive hold, send hold and bit ON/OFF collation. Choosing a
' channel by text box, scroll bar or button runs SlbCHselBt_Click, which decodes the byte into the
' combo boxes through SlbPalDSP and SlbER2D. The register button encodes the combos back into the
' same byte and updates the buttons of frmMon.
Option Strict Off
Option Explicit On
Friend Class frmSlbPal
	Inherits System.Windows.Forms.Form
	
	'対象チャネル番号
	Dim RQch As Short
	''' <summary>
	''' Stays False until Load runs, so the change handlers below ignore events raised while the
	''' designer code builds the controls.
	''' </summary>
	Private FormInitializedFLG As Boolean = False
	
	Private Sub ChText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChText.TextChanged
        ' Any edit of the channel text, including one made by VScroll1_Scroll or by code, hides
        ' the detail controls and then reselects. The previous channel's values therefore never
        ' stay on screen, and an invalid entry leaves them hidden.
        If Not FormInitializedFLG Then Exit Sub
		Cmbbox_model.Visible = False
		Cmbbox_RX.Visible = False
		Label_RX.Visible = False
		Label_TX.Visible = False
		Cmbbox_TX.Visible = False
		Rsg2Comb.Visible = False
		HnENTBt.Visible = False
		Label_model.Visible = False
		Label_ErrorOccurrence.Visible = False
		Label_bitONOFF.Visible = False
		SlbCHselBt_Click(SlbCHselBt, New System.EventArgs())
	End Sub
	
	Private Sub SelectChannel()
		' Same validation and display steps as SlbCHselBt_Click. Text that IsDigit rejects leaves
		' the form unchanged.
		If IsDigit(ChText.Text) = False Then Exit Sub
		If CDbl(ChText.Text) > 127 Then
			ChText.Text = CStr(0)
			VScroll1.Value = 0
			MsgBox("チャネル番号設定は127以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
			Exit Sub
		End If
		
		RQch = CShort(ChText.Text)
		VScroll1.Value = CShort(ChText.Text)
		Cmbbox_model.Visible = True
		HnENTBt.Visible = True
		Label_model.Visible = True
		SlbPalDSP(RQch)
	End Sub
	
	Private Sub frmSlbPal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Set before SlbFormIni so that the text and combo events it raises are handled.
        FormInitializedFLG = True
        ' Starts in normal mode; HnENTBt_Click takes the all-station monitor branch only when
        ' SlbATCmod is nonzero.
        SlbATCmod = 0
        SlbFormIni()
	End Sub
	
	Private Sub SlbFormIni()
		'子局機能設定　フォームの初期化
		Cmbbox_model.Visible = False
		Cmbbox_RX.Visible = False
		Label_RX.Visible = False
		Label_TX.Visible = False
		Cmbbox_TX.Visible = False
		Rsg2Comb.Visible = False
		HnENTBt.Visible = False
		
		Label_model.Visible = False
		Label_ErrorOccurrence.Visible = False
		Label_bitONOFF.Visible = False
		
		'機種選択コンボボックス　項目セット
		Cmbbox_model.Items.Clear()
		' Item order matters: SlbPalDSP and HnENTBt_Click use these indices 0 to 6, which differ
		' from the stored type codes (index 3 is code 4, index 6 is code 7).
		Cmbbox_model.Items.Add("アイドル局")
		Cmbbox_model.Items.Add("モニタ局")
		Cmbbox_model.Items.Add("フラグ出力局")
		Cmbbox_model.Items.Add("4S4R(A)")
		Cmbbox_model.Items.Add("4S4R(B)")
		Cmbbox_model.Items.Add("8S")
		Cmbbox_model.Items.Add("8R")
		
		' Channel controls are offered only in normal mode. Otherwise they are hidden and no
		' channel is selected.
		If SlbATCVr = 0 Then
			ChText.Visible = True
			Label_channel.Visible = True
			
			'受信クリア処理　選択コンボボックス　項目セット
			Cmbbox_RX.Items.Clear()
			Cmbbox_RX.Items.Add("データクリア")
			Cmbbox_RX.Items.Add("データ保持")
			Cmbbox_TX.Items.Clear()
			Cmbbox_TX.Items.Add("データクリア")
			Cmbbox_TX.Items.Add("データ保持")
			
			'ビットＯＮ/ＯＦＦ照合処理　コンボボックス　項目セット
			Rsg2Comb.Items.Clear()
			Rsg2Comb.Items.Add("無")
			Rsg2Comb.Items.Add("有")
			
			'メニューボタンから飛んできた場合
			If SlbChDt <> 0 Then
				' A channel passed from the menu arrives offset by 128 and relative to a page of
				' 32 channels. For example, SlbChDt 130 with ToLnDSPno 1 gives 2 + 32 = 34.
				' Setting the text already triggers a selection through ChText_TextChanged.
				ChText.Text = CStr(CShort(SlbChDt - 128) + ToLnDSPno * 32)
				VScroll1.Value = CShort(ChText.Text)
				' Cleared so that a later reinitialization does not reapply the menu channel.
				SlbChDt = 0
			End If
			
			SlbCHselBt_Click(SlbCHselBt, New System.EventArgs())
		Else
			ChText.Visible = False
			VScroll1.Visible = False
			Label_channel.Visible = False
		End If
	End Sub
	
	Private Sub SlbPalDSP(ByVal ch As Short)
		'フォーマットに書込まれている値を調べて各コンボボックスに反映する
		
		Dim Dscrmtn1, WRNo1, k, l, m As Integer
		Dim RxClr, TxClry, BitOnOf As Integer
		
		' Masks for receive hold, send hold and collation within a channel's byte, the same bits
		' HnENTBt_Click writes.
		k = &H80
		l = &H20
		m = &H40
		
		RxClr = 0
		TxClry = 0
		BitOnOf = 0
		
		WRNo1 = ch \ 2
		If ch And 1 Then
			' Odd channels use the high byte, shifted down by division. For example, channel 3
			' with SlbStDtVr(1) = &HC504 gives &HC5: receive hold and collation set, send hold
			' clear, type 5, shown as 4S4R(B).
			Dscrmtn1 = CInt((SlbStDtVr(WRNo1) And &HFF00) / &H100)
		Else
			Dscrmtn1 = SlbStDtVr(WRNo1) And &HFF
		End If
		
		If Dscrmtn1 And k Then RxClr = 1
		If Dscrmtn1 And l Then TxClry = 1
		If Dscrmtn1 And m Then BitOnOf = 1
		
		' SelectedIndex is set before SlbER2D because changing it raises KisComb_TextChanged,
		' which calls SlbER2D with zero flags; the call that follows replaces those defaults with
		' the decoded flags. Type 3 has no item and displays as idle, like 0.
		Select Case Dscrmtn1 And &H7
			Case 7
				Cmbbox_model.Text = "8R"
				Cmbbox_model.SelectedIndex = 6
				' 8R has no send side, so its send flag is passed as 0.
				SlbER2D(RxClr, 0, BitOnOf, 7)
			Case 6
				Cmbbox_model.Text = "8S"
				Cmbbox_model.SelectedIndex = 5
				SlbER2D(0, TxClry, 0, 6)
			Case 5
				Cmbbox_model.Text = "4S4R(B)"
				Cmbbox_model.SelectedIndex = 4
				SlbER2D(RxClr, TxClry, BitOnOf, 5)
			Case 4
				Cmbbox_model.Text = "4S4R(A)"
				Cmbbox_model.SelectedIndex = 3
				SlbER2D(RxClr, TxClry, BitOnOf, 4)
			Case 2
				Cmbbox_model.Text = "フラグ出力局"
				Cmbbox_model.SelectedIndex = 2
			Case 1
				Cmbbox_model.Text = "モニタ局"
				Cmbbox_model.SelectedIndex = 1
				SlbER2D(RxClr, 0, BitOnOf, 1)
			Case Else
				Cmbbox_model.SelectedIndex = 0
				Cmbbox_model.Text = "アイドル局"
		End Select
	End Sub
	
	''' <summary>
	''' model is a stored type code, not a combo index. Codes 1 and 7 show receive and collation, 4
	''' and 5 show all three, and 6 shows only send. A flag of 0 selects データクリア or 無, and any other
	''' value selects the second item. Other codes change nothing.
	''' </summary>
	Public Sub SlbER2D(ByVal RxDataRetention As Integer, ByVal TxDataRetention As Integer, ByVal Collation As Integer, ByVal model As Short)
		Select Case model
			Case 1, 7
				
				Label_TX.Visible = False
				Cmbbox_TX.Visible = False
				
				Label_ErrorOccurrence.Visible = True
				Cmbbox_RX.Visible = True
				Label_RX.Visible = True
				If RxDataRetention = 0 Then
					Cmbbox_RX.Text = "データクリア"
					Cmbbox_RX.SelectedIndex = 0
				Else
					Cmbbox_RX.Text = "データ保持"
					Cmbbox_RX.SelectedIndex = 1
				End If
				
				Rsg2Comb.Visible = True
				Label_bitONOFF.Visible = True
				If Collation = 0 Then
					Rsg2Comb.Text = "無"
					Rsg2Comb.SelectedIndex = 0
				Else
					Rsg2Comb.Text = "有"
					Rsg2Comb.SelectedIndex = 1
				End If
				
			Case 4, 5
				
				Label_RX.Visible = True
				Cmbbox_RX.Visible = True
				
				Label_ErrorOccurrence.Visible = True
				If RxDataRetention = 0 Then
					Cmbbox_RX.Text = "データクリア"
					Cmbbox_RX.SelectedIndex = 0
				Else
					Cmbbox_RX.Text = "データ保持"
					Cmbbox_RX.SelectedIndex = 1
				End If
				
				Label_TX.Visible = True
				Cmbbox_TX.Visible = True
				If TxDataRetention = 0 Then
					Cmbbox_TX.Text = "データクリア"
					Cmbbox_TX.SelectedIndex = 0
				Else
					Cmbbox_TX.Text = "データ保持"
					Cmbbox_TX.SelectedIndex = 1
				End If
				
				Rsg2Comb.Visible = True
				Label_bitONOFF.Visible = True
				If Collation = 0 Then
					Rsg2Comb.Text = "無"
					Rsg2Comb.SelectedIndex = 0
				Else
					Rsg2Comb.Text = "有"
					Rsg2Comb.SelectedIndex = 1
				End If
				
			Case 6
				
				Label_RX.Visible = False
				Cmbbox_RX.Visible = False
				
				Label_TX.Visible = True
				Cmbbox_TX.Visible = True
				
				Label_ErrorOccurrence.Visible = True
				If TxDataRetention = 0 Then
					Cmbbox_TX.Text = "データクリア"
					Cmbbox_TX.SelectedIndex = 0
				Else
					Cmbbox_TX.Text = "データ保持"
					Cmbbox_TX.SelectedIndex = 1
				End If
				
		End Select
	End Sub
	
	Public Sub HnENTBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HnENTBt.Click
		'登録ボタン押下
		
		Dim LastMode As Short
		' MkAND(0) clears only the type bits, and MkAND(8) clears the channel's whole byte. j, l
		' and SlbERTMP each clear one flag, while k, m and SlbERTMP2 set it; all are chosen below
		' for the low or high byte.
		Dim WRNo1, MkAND(8), i, j, k, l, m, SlbERTMP, SlbERTMP2 As Integer
		
		' Marks the settings as changed and turns frmMon.Command1 red (OLE color &HFF).
		ToLnPalChgFl = 1
		frmMon.Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		
		' Remembered so that the form can be rebuilt at the end if the mode changed.
		LastMode = SlbATCVr
		
		If SlbATCmod = 0 Then '通常
			SlbATCmod = 0
			SlbATCVr = 0
			frmMon.TolFlcansBtn.Visible = True
			If frmMon.TolPalRdBtn.Visible = False Then
				frmMon.Button_Mon.Visible = True
				frmMon.EmDspBtn.Visible = True
				frmMon.ToLPalBtn.Visible = True
				frmMon.EthSecPBtn.Visible = True
				frmMon.FileRBtn.Visible = True
				frmMon.Btn_FileWrite.Visible = True
				frmMon.FileOpnBtn.Visible = True
				frmMon.ToLnDmonPal.Visible = True
				frmMon.cmdToolPref.Visible = True
				frmMon.TolPalRdBtn.Visible = True
			End If
		Else '全局モニタ
			' All-station monitor mode hides frmMon's command buttons and closes this form without
			' writing any channel data.
			SlbATCVr = 1
			SlbATCmod = 1
			
			With frmMon
				.Button_Mon.Visible = False
				.EmDspBtn.Visible = False
				.ToLPalBtn.Visible = False
				.EthSecPBtn.Visible = False
				.FileRBtn.Visible = False
				.Btn_FileWrite.Visible = False
				.FileOpnBtn.Visible = False
				.ToLnDmonPal.Visible = False
				.cmdToolPref.Visible = False
				.TolPalRdBtn.Visible = False
				.TolFlcansBtn.Visible = False
			End With
			
			Close()
			Exit Sub
		End If
		
		HnENTBt.Text = "登録"
		
		'子局機能設定データのEEROMWRITE
		i = CInt(ChText.Text)
		VScroll1.Value = i
		If (RQch And 1) = 0 Then
			MkAND(0) = &HFFF8
			MkAND(1) = 1
			MkAND(2) = 2
			MkAND(3) = 3
			MkAND(4) = 4
			MkAND(5) = 5
			MkAND(6) = 6
			MkAND(7) = 7
			j = &HFF7F ' RxDataRetention
			k = &H80
			l = &HFFBF ' Collation metod
			m = &H40
			SlbERTMP = &HFFDF ' TxDataRetention
			SlbERTMP2 = &H20
			MkAND(8) = &HFF00
		Else
			MkAND(0) = &HF8FF
			MkAND(1) = &H100
			MkAND(2) = &H200
			MkAND(3) = &H300
			MkAND(4) = &H400
			MkAND(5) = &H500
			MkAND(6) = &H600
			MkAND(7) = &H700
			j = &H7FFF ' RxDataRetention
			k = &H8000
			l = &HBFFF ' Collation metod
			m = &H4000
			SlbERTMP = &HDFFF ' TxDataRetention
			SlbERTMP2 = &H2000
			MkAND(8) = &HFF
		End If
		WRNo1 = RQch \ 2
		
		'通常モード時
		If SlbATCVr = 0 Then
			If Cmbbox_model.Visible = True Then
				Select Case Cmbbox_model.SelectedIndex
					Case 6 ' 8Ｒ
						' And binds tighter than Or, so each line clears and then sets the type.
						' Monitor, 4S4R and 8R keep the flag bits for the steps below, while idle,
						' flag output and 8S clear the whole byte. For example, channel 5 as
						' 4S4R(A) becomes word And &HF8FF Or &H400.
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(0) Or MkAND(7)
					Case 5 ' 8Ｓ
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(8) Or MkAND(6)
					Case 4 ' 4S4R(B)
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(0) Or MkAND(5)
					Case 3 ' 4S4R(A)
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(0) Or MkAND(4)
					Case 2 ' フラグ出力局
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(8) Or MkAND(2)
					Case 1 ' モニタ局
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(0) Or MkAND(1)
					Case Else ' アイドル局
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And MkAND(8)
				End Select
				
				' Idle and flag output carry no flags. Every other type rewrites receive and send
				' hold from the combos.
				If (Cmbbox_model.SelectedIndex <> 0 And Cmbbox_model.SelectedIndex <> 2) Then
					
					SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And j ' RxDataRetention
					' The bit was just cleared, so adding it has the same effect as Or. Any
					' nonzero index counts as hold, but only for a type with that side: 8S has no
					' receive side, and only 4S4R(A), 4S4R(B) and 8S have a send side.
					If Cmbbox_model.SelectedIndex <> 5 AndAlso Cmbbox_RX.SelectedIndex <> 0 Then SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) + k
					
					SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And SlbERTMP ' TxDataRetention
					If Cmbbox_model.SelectedIndex >= 3 AndAlso Cmbbox_model.SelectedIndex <= 5 AndAlso Cmbbox_TX.SelectedIndex <> 0 Then SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) + SlbERTMP2
					
					' For 8S the collation bit stays clear because its byte was cleared when its
					' type was written.
					If Cmbbox_model.SelectedIndex <> 5 Then
						' Collation metod
						If Rsg2Comb.SelectedIndex = 0 Then
							SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And l
						Else
							SlbStDtVr(WRNo1) = (SlbStDtVr(WRNo1) And l) Or m
						End If
						' Keeps the word within 16 bits.
						SlbStDtVr(WRNo1) = SlbStDtVr(WRNo1) And 65535 '&HFFFF
					End If
				End If
				
				' Refreshes the overall display with the new word.
				ToLPalDSP()
			End If
		End If
		
		' Only the normal branch reaches here, and it sets SlbATCVr to 0. So this runs when the
		' form was in all-station monitor mode, and SlbFormIni then brings back the channel
		' controls.
		If LastMode <> SlbATCVr Then
			ToLPalDSP()
			SlbFormIni()
		End If
	End Sub
	
	Private Sub KisComb_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmbbox_model.TextChanged
        If Not FormInitializedFLG Then Exit Sub
        ' Maps combo indices to type codes for SlbER2D (1 and 6 to the layout of 7, 3 and 4 to 4,
        ' 5 to 6). Each call passes zero flags, so a new type starts at データクリア and 無.
        Select Case Cmbbox_model.SelectedIndex

            Case 1, 6
                Label_RX.Visible = True
                Label_TX.Visible = False
                Cmbbox_TX.Visible = False
                Cmbbox_RX.Visible = True
                Rsg2Comb.Visible = True
                Label_ErrorOccurrence.Visible = True
                Label_bitONOFF.Visible = True
                SlbER2D(0, 0, 0, 7)

            Case 3, 4
                Label_RX.Visible = True
                Label_TX.Visible = True
                Cmbbox_TX.Visible = True
                Cmbbox_RX.Visible = True
                Rsg2Comb.Visible = True
                Label_ErrorOccurrence.Visible = True
                Label_bitONOFF.Visible = True
                SlbER2D(0, 0, 0, 4)

            Case 5
                Cmbbox_RX.Visible = False
                Label_RX.Visible = False
                Label_TX.Visible = True
                Cmbbox_TX.Visible = True
                ' SlbER2D's case 6 does not touch Rsg2Comb or its label, so they are hidden here.
                Rsg2Comb.Visible = False
                Label_ErrorOccurrence.Visible = True
                Label_bitONOFF.Visible = False
                SlbER2D(0, 0, 0, 6)

            Case Else
                Cmbbox_RX.Visible = False
                Label_RX.Visible = False
                Label_TX.Visible = False
                Cmbbox_TX.Visible = False
                Rsg2Comb.Visible = False
                Label_ErrorOccurrence.Visible = False
                Label_bitONOFF.Visible = False

        End Select

    End Sub

    Private Sub KisComb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmbbox_model.SelectedIndexChanged
        If Not FormInitializedFLG Then Exit Sub
        ' Choosing from the list runs the same layout logic as editing the text.
        KisComb_TextChanged(Cmbbox_model, New System.EventArgs())
    End Sub

    Private Sub SlbCHselBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SlbCHselBt.Click

        If IsDigit(ChText.Text) = False Then Exit Sub
        If CDbl(ChText.Text) > 127 Then
            ' Writing "0" raises ChText_TextChanged, which reselects channel 0 before the message
            ' box appears.
            ChText.Text = CStr(0)
            VScroll1.Value = 0
            MsgBox("チャネル番号設定は127以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
            Exit Sub
        End If

        RQch = CShort(ChText.Text)
        VScroll1.Value = CShort(ChText.Text)
        Label_model.Visible = True
        Cmbbox_model.Visible = True

        HnENTBt.Visible = True
        SlbPalDSP(RQch)
    End Sub

    Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll

        ' Goes through ChText_TextChanged, so scrolling selects and displays the channel.
        ChText.Text = CStr(eventArgs.NewValue)

    End Sub

End Class
