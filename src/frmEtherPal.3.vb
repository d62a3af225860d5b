' Validates and commits the Ethernet settings typed into this form when HnENTBt is clicked. The
' handler first screens every text box with IsDigit. It then range-checks the send interval,
' timeout, IP and subnet octets, node numbers, ports and five PLC device numbers, writing accepted
' values into shared variables and packed word arrays. A rejected field is reset from its last
' committed value, usually with a message box, and the form stays open; values committed before
' that point stay committed. Only when ports and device numbers all pass does it set ToLnPalChgFl,
' flag frmMon, call ToLPalDSP and close.
Partial Friend Class frmEtherPal
	Inherits System.Windows.Forms.Form
	
	Private Sub HnENTBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HnENTBt.Click
		
		'入力チェック,スケーリング処理,表示切り替え
		If Not IsDigit(TxINTVText.Text) Then
			TxINTVText.Text = CStr(EthTxItv)
			Exit Sub
		End If
		If Not IsDigit(Text1.Text) Then
			Text1.Text = CStr(EthIPport)
			Exit Sub
		End If
		If Not IsDigit(Text2.Text) Then
			Text2.Text = CStr(EthIPportPLC)
			Exit Sub
		End If
		If Not IsDigit(Text3.Text) Then
			Text3.Text = CStr(EthTmout)
			Exit Sub
		End If
		' The four octet boxes of each address and mask are screened one by one against IpAddSbAr,
		' IpAddSbArPLC or SbNtMskSbAr, which hold the last accepted octets.
		If Not IsDigit(IpAddText(0).Text) Then
			IpAddText(0).Text = CStr(IpAddSbAr(0))
			Exit Sub
		End If
		If Not IsDigit(IpAddText(1).Text) Then
			IpAddText(1).Text = CStr(IpAddSbAr(1))
			Exit Sub
		End If
		If Not IsDigit(IpAddText(2).Text) Then
			IpAddText(2).Text = CStr(IpAddSbAr(2))
			Exit Sub
		End If
		If Not IsDigit(IpAddText(3).Text) Then
			IpAddText(3).Text = CStr(IpAddSbAr(3))
			Exit Sub
		End If
		If Not IsDigit(IpAddTextPLC(0).Text) Then
			IpAddTextPLC(0).Text = CStr(IpAddSbArPLC(0))
			Exit Sub
		End If
		If Not IsDigit(IpAddTextPLC(1).Text) Then
			IpAddTextPLC(1).Text = CStr(IpAddSbArPLC(1))
			Exit Sub
		End If
		If Not IsDigit(IpAddTextPLC(2).Text) Then
			IpAddTextPLC(2).Text = CStr(IpAddSbArPLC(2))
			Exit Sub
		End If
		If Not IsDigit(IpAddTextPLC(3).Text) Then
			IpAddTextPLC(3).Text = CStr(IpAddSbArPLC(3))
			Exit Sub
		End If
		If Not IsDigit(SbNtMskText(0).Text) Then
			SbNtMskText(0).Text = CStr(SbNtMskSbAr(0))
			Exit Sub
		End If
		If Not IsDigit(SbNtMskText(1).Text) Then
			SbNtMskText(1).Text = CStr(SbNtMskSbAr(1))
			Exit Sub
		End If
		If Not IsDigit(SbNtMskText(2).Text) Then
			SbNtMskText(2).Text = CStr(SbNtMskSbAr(2))
			Exit Sub
		End If
		If Not IsDigit(SbNtMskText(3).Text) Then
			SbNtMskText(3).Text = CStr(SbNtMskSbAr(3))
			Exit Sub
		End If
		If Not IsDigit(PLCdvNoText(0).Text) Then
			' Rebuilds the shown device number from its stored word pair: bits 16 to 23 come from
			' the low byte of PLCdv1(1), the low 16 bits from PLCdv1(0). Example: PLCdv1(1)=&H9001
			' and PLCdv1(0)=&H2345 give (&H01*&H10000 And &HFF0000)+&H2345 = &H12345 = 74565, the
			' reverse of the split done further down.
			PLCdvNoText(0).Text = CStr((CShort(PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0))
			Exit Sub
		End If
		If Not IsDigit(PLCdvNoText(1).Text) Then
			' Same rebuild for the second entry; the third to fifth entries use PLCdv3 to PLCdv5
			' the same way.
			PLCdvNoText(1).Text = CStr((CShort(PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0))
			Exit Sub
		End If
		If Not IsDigit(PLCdvNoText(2).Text) Then
			PLCdvNoText(2).Text = CStr((CShort(PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0))
			Exit Sub
		End If
		If Not IsDigit(PLCdvNoText(3).Text) Then
			PLCdvNoText(3).Text = CStr((CShort(PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0))
			Exit Sub
		End If
		If Not IsDigit(PLCdvNoText(4).Text) Then
			PLCdvNoText(4).Text = CStr((CShort(PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0))
			Exit Sub
		End If
		
		
		' The interval is committed as soon as it passes, so a later rejection in this handler
		' leaves the new EthTxItv in place even though the form stays open.
		If CInt(TxINTVText.Text) <= 60000 Then
			EthTxItv = CInt(TxINTVText.Text)
		Else
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "送信間隔設定は60,000ms(60秒)以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			TxINTVText.Text = CStr(EthTxItv)
			Exit Sub
		End If
		
		' EthPROComb_SelectedIndexChanged has already set EthProtSel to the selected protocol, so
		' both tests agree: 1 to 40 for index 0 and 10 to 1000 for the other protocol.
		If EthProtSel = 0 Or EthPROComb.SelectedIndex = 0 Then
			If CShort(Text3.Text) <= 40 And CShort(Text3.Text) >= 1 Then
				EthTmout = CShort(Text3.Text)
			Else
				Dim TITLE As String
				Dim MESSAGE As String
				Dim RESP As MsgBoxResult
				TITLE = "TOLINE Ethernet"
				MESSAGE = "タイムアウト設定は1～40(0.25～10秒)の範囲です" & vbCrLf & "入力を無視します"
				RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
				' EthTmout is only assigned on success, so it still holds the previous timeout
				' used for the reset.
				Text3.Text = CStr(EthTmout)
				Exit Sub
			End If
		Else
			If CShort(Text3.Text) <= 1000 And CShort(Text3.Text) >= 10 Then
				EthTmout = CShort(Text3.Text)
			Else
				Dim TITLE As String
				Dim MESSAGE As String
				Dim RESP As MsgBoxResult
				TITLE = "TOLINE Ethernet"
				MESSAGE = "タイムアウト設定は10～1000(0.1～10秒)の範囲です" & vbCrLf & "入力を無視します"
				RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
				Text3.Text = CStr(EthTmout)
				Exit Sub
			End If
		End If
		
		
		' The empty Then branch means a passing octet simply falls through to the next check;
		' nothing is stored until all twelve octets (local IP, mask, PLC IP) have passed.
		If CShort(IpAddText(0).Text) <= 255 Then
		Else
			IpAddText(0).Text = CStr(IpAddSbAr(0))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(IpAddText(1).Text) <= 255 Then
		Else
			IpAddText(1).Text = CStr(IpAddSbAr(1))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(IpAddText(2).Text) <= 255 Then
		Else
			IpAddText(2).Text = CStr(IpAddSbAr(2))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(IpAddText(3).Text) <= 255 Then
		Else
			IpAddText(3).Text = CStr(IpAddSbAr(3))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		
		If CShort(SbNtMskText(0).Text) <= 255 Then
		Else
			SbNtMskText(0).Text = CStr(SbNtMskSbAr(0))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "サブネットマスク設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(SbNtMskText(1).Text) <= 255 Then
		Else
			SbNtMskText(1).Text = CStr(SbNtMskSbAr(1))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "サブネットマスク設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(SbNtMskText(2).Text) <= 255 Then
		Else
			SbNtMskText(2).Text = CStr(SbNtMskSbAr(2))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "サブネットマスク設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(SbNtMskText(3).Text) <= 255 Then
		Else
			SbNtMskText(3).Text = CStr(SbNtMskSbAr(3))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "サブネットマスク設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		
		' The PLC address is checked after the local address and mask, so when several boxes are
		' out of range the local ones are reported first.
		If CShort(IpAddTextPLC(0).Text) <= 255 Then
		Else
			IpAddTextPLC(0).Text = CStr(IpAddSbArPLC(0))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(IpAddTextPLC(1).Text) <= 255 Then
		Else
			IpAddTextPLC(1).Text = CStr(IpAddSbArPLC(1))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(IpAddTextPLC(2).Text) <= 255 Then
		Else
			IpAddTextPLC(2).Text = CStr(IpAddSbArPLC(2))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		If CShort(IpAddTextPLC(3).Text) <= 255 Then
		Else
			IpAddTextPLC(3).Text = CStr(IpAddSbArPLC(3))
			Dim TITLE As String
			Dim MESSAGE As String
			Dim RESP As MsgBoxResult
			TITLE = "TOLINE Ethernet"
			MESSAGE = "IPアドレス設定は255以下の範囲です" & vbCrLf & "入力を無視します"
			RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Exit Sub
		End If
		
		EthIPadd(0) = CInt(IpAddText(0).Text) + CInt(IpAddText(1).Text) * 256
		EthIPadd(1) = CInt(IpAddText(2).Text) + CInt(IpAddText(3).Text) * 256
		' The per-octet copies are what the IsDigit and range checks above restore from on the
		' next click.
		IpAddSbAr(0) = CInt(IpAddText(0).Text)
		IpAddSbAr(1) = CInt(IpAddText(1).Text)
		IpAddSbAr(2) = CInt(IpAddText(2).Text)
		IpAddSbAr(3) = CInt(IpAddText(3).Text)
		EthSbNtMsk(0) = CInt(SbNtMskText(0).Text) + CInt(SbNtMskText(1).Text) * 256
		EthSbNtMsk(1) = CInt(SbNtMskText(2).Text) + CInt(SbNtMskText(3).Text) * 256
		SbNtMskSbAr(0) = CInt(SbNtMskText(0).Text)
		SbNtMskSbAr(1) = CInt(SbNtMskText(1).Text)
		SbNtMskSbAr(2) = CInt(SbNtMskText(2).Text)
		SbNtMskSbAr(3) = CInt(SbNtMskText(3).Text)
		' PLC address packed like the local one, with its own per-octet copies below.
		EthIPaddPLC(0) = CInt(IpAddTextPLC(0).Text) + CInt(IpAddTextPLC(1).Text) * 256
		EthIPaddPLC(1) = CInt(IpAddTextPLC(2).Text) + CInt(IpAddTextPLC(3).Text) * 256
		IpAddSbArPLC(0) = CInt(IpAddTextPLC(0).Text)
		IpAddSbArPLC(1) = CInt(IpAddTextPLC(1).Text)
		IpAddSbArPLC(2) = CInt(IpAddTextPLC(2).Text)
		IpAddSbArPLC(3) = CInt(IpAddTextPLC(3).Text)
		PLCCOmArFl = CShort(PLCCOmComb(5).SelectedIndex)
		' EthProtSel is taken from the combo here, before the node block at 298 and the device
		' block at 343 read it.
		EthProtSel = CShort(EthPROComb.SelectedIndex)
		
		' Scratch for splitting device numbers: NOWNO keeps the whole entry, ERRADR holds first
		' the bits above 16 and then the high byte, BUNNO the prefix chosen by the device combo.
		Dim NOWNO As Integer
		Dim BUNNO As Integer
		Dim ERRADR As Integer
		
		' Retry count and node numbers apply only to protocol 1. Failures here show a message but
		' do not exit, so the handler can still close the form with the old RetryNMBCo or NodeNMB.
		' If RetryNMBText fails IsDigit, or either node box fails IsHex, the old values are kept
		' with no message.
		If EthProtSel = 1 Then
			If IsDigit(RetryNMBText.Text) Then
				If CShort(RetryNMBText.Text) <= 10 Then
					RetryNMBCo = CShort(RetryNMBText.Text)
					If IsHex(MyNodeText.Text) And IsHex(MateNodeText.Text) Then
						' The "&H" prefix makes CInt read the box as hexadecimal, so "1F" becomes
						' 31.
						Dim MYNODEAD As Integer = CInt("&H" & MyNodeText.Text)
						Dim MATENODEAD As Integer = CInt("&H" & MateNodeText.Text)
						If (MYNODEAD <= &HFE) And (MATENODEAD <= &HFE) And (MYNODEAD <> 0) And (MATENODEAD <> 0) Then
							' Own node goes in the high byte, partner node in the low byte: own
							' "01" and partner "0A" give &H0100 + &H0A = &H010A = 266. Zero and
							' values above &HFE were rejected just above.
							MYNODEAD = MYNODEAD * &H100
							MYNODEAD = MYNODEAD + MATENODEAD
							NodeNMB = MYNODEAD
						Else
							Dim TITLE As String
							Dim MESSAGE As String
							Dim RESP As MsgBoxResult
							TITLE = "TOLINE Ethernet"
							MESSAGE = "ノード番号設定は1～0xFEの範囲です" & vbCrLf & "入力を無視します"
							RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
						End If
					End If
				Else
					Dim TITLE As String
					Dim MESSAGE As String
					Dim RESP As MsgBoxResult
					TITLE = "TOLINE Ethernet"
					MESSAGE = "リトライ回数設定は0～10の範囲です" & vbCrLf & "入力を無視します"
					RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
				End If
			End If
		End If
		
		' Both ports must lie in 1024 to 65535. A bad local port resets Text1 without a message
		' box. Either port failure skips the device checks and closing steps, leaving the form
		' open. EthIPport is stored before the PLC port is checked.
		If (CInt(Text1.Text) > &HFFFF) Or (CInt(Text1.Text) < &H400) Then
			Text1.Text = CStr(EthIPport)
		Else
			EthIPport = CInt(Text1.Text)
			If (CInt(Text2.Text) > &HFFFF) Or (CInt(Text2.Text) < &H400) Then
				Text2.Text = CStr(EthIPportPLC)
				Dim TITLE As String
				Dim MESSAGE As String
				Dim RESP As MsgBoxResult
				TITLE = "TOLINE Ethernet"
				MESSAGE = "PLCポート番号設定は1024～65535以下の範囲です" & vbCrLf & "入力を無視します"
				RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
			Else
				EthIPportPLC = CInt(Text2.Text)
				' Protocol 0: each device number must not exceed PLCDVNOMAX and is split into a
				' low word and a high word that joins the combo prefix with bits 16 to 23.
				If EthProtSel = 0 Then
					If CInt(PLCdvNoText(0).Text) > PLCDVNOMAX Then
						' Restores the box through MixInteger from the stored pair, then exits;
						' entries before this one have already been rewritten.
						PLCdvNoText(0).Text = CStr(MixInteger(PLCdv1(1), PLCdv1(0)))
						Dim TITLE As String
						Dim MESSAGE As String
						Dim RESP As MsgBoxResult
						TITLE = "TOLINE Ethernet"
						MESSAGE = "デバイス番号設定は131071以下の範囲です" & vbCrLf & "入力を無視します"
						RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
						Exit Sub
					Else
						' Split example for 74565 (&H12345): ERRADR And &HFF0000 is &H10000, so
						' PLCdv1(0) = &H2345; (74565 \ &H10000) And &HFF is 1, so with combo index
						' 0 PLCdv1(1) = &H9000 + 1 = &H9001.
						ERRADR = CInt(PLCdvNoText(0).Text)
						NOWNO = ERRADR
						ERRADR = ERRADR And &HFF0000
						PLCdv1(0) = (NOWNO - ERRADR) And &HFFFF
						ERRADR = (NOWNO \ &H10000) And &HFF
						' Index 1 selects &HA800; every other index, including -1 when nothing is
						' selected, falls to &H9000.
						Select Case PLCdvComb(0).SelectedIndex
							Case 1
								BUNNO = &HA800
							Case Else
								BUNNO = &H9000
						End Select
						PLCdv1(1) = BUNNO + ERRADR
					End If
					' Entries 2 to 5 repeat the same check and split with their own PLCdv array
					' and PLCdvComb index.
					If CInt(PLCdvNoText(1).Text) > PLCDVNOMAX Then
						PLCdvNoText(1).Text = CStr(MixInteger(PLCdv2(1), PLCdv2(0)))
						Dim TITLE As String
						Dim MESSAGE As String
						Dim RESP As MsgBoxResult
						TITLE = "TOLINE Ethernet"
						MESSAGE = "デバイス番号設定は131071以下の範囲です" & vbCrLf & "入力を無視します"
						RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
						Exit Sub
					Else
						ERRADR = CInt(PLCdvNoText(1).Text)
						NOWNO = ERRADR
						ERRADR = ERRADR And &HFF0000
						PLCdv2(0) = (NOWNO - ERRADR) And &HFFFF
						ERRADR = (NOWNO \ &H10000) And &HFF
						Select Case PLCdvComb(1).SelectedIndex
							Case 1
								BUNNO = &HA800
							Case Else
								BUNNO = &H9000
						End Select
						PLCdv2(1) = BUNNO + ERRADR
					End If
					If CInt(PLCdvNoText(2).Text) > PLCDVNOMAX Then
						PLCdvNoText(2).Text = CStr(MixInteger(PLCdv3(1), PLCdv3(0)))
						Dim TITLE As String
						Dim MESSAGE As String
						Dim RESP As MsgBoxResult
						TITLE = "TOLINE Ethernet"
						MESSAGE = "デバイス番号設定は131071以下の範囲です" & vbCrLf & "入力を無視します"
						RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
						Exit Sub
					Else
						ERRADR = CInt(PLCdvNoText(2).Text)
						NOWNO = ERRADR
						ERRADR = ERRADR And &HFF0000
						PLCdv3(0) = (NOWNO - ERRADR) And &HFFFF
						ERRADR = (NOWNO \ &H10000) And &HFF
						Select Case PLCdvComb(2).SelectedIndex
							Case 1
								BUNNO = &HA800
							Case Else
								BUNNO = &H9000
						End Select
						PLCdv3(1) = BUNNO + ERRADR
					End If
					If CInt(PLCdvNoText(3).Text) > PLCDVNOMAX Then
						PLCdvNoText(3).Text = CStr(MixInteger(PLCdv4(1), PLCdv4(0)))
						Dim TITLE As String
						Dim MESSAGE As String
						Dim RESP As MsgBoxResult
						TITLE = "TOLINE Ethernet"
						MESSAGE = "デバイス番号設定は131071以下の範囲です" & vbCrLf & "入力を無視します"
						RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
						Exit Sub
					Else
						ERRADR = CInt(PLCdvNoText(3).Text)
						NOWNO = ERRADR
						ERRADR = ERRADR And &HFF0000
						PLCdv4(0) = (NOWNO - ERRADR) And &HFFFF
						ERRADR = (NOWNO \ &H10000) And &HFF
						Select Case PLCdvComb(3).SelectedIndex
							Case 1
								BUNNO = &HA800
							Case Else
								BUNNO = &H9000
						End Select
						PLCdv4(1) = BUNNO + ERRADR
					End If
					If CInt(PLCdvNoText(4).Text) > PLCDVNOMAX Then
						PLCdvNoText(4).Text = CStr(MixInteger(PLCdv5(1), PLCdv5(0)))
						Dim TITLE As String
						Dim MESSAGE As String
						Dim RESP As MsgBoxResult
						TITLE = "TOLINE Ethernet"
						MESSAGE = "デバイス番号設定は131071以下の範囲です" & vbCrLf & "入力を無視します"
						RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
						Exit Sub
					Else
						ERRADR = CInt(PLCdvNoText(4).Text)
						NOWNO = ERRADR
						ERRADR = ERRADR And &HFF0000
						PLCdv5(0) = (NOWNO - ERRADR) And &HFFFF
						ERRADR = (NOWNO \ &H10000) And &HFF
						Select Case PLCdvComb(4).SelectedIndex
							Case 1
								BUNNO = &HA800
							Case Else
								BUNNO = &H9000
						End Select
						PLCdv5(1) = BUNNO + ERRADR
					End If
				Else
					' Other protocols: the limit and prefix depend on the device combo. Index 0
					' checks PLCOMWMAX and uses &HB100; any other index checks PLCOMDMAX and uses
					' &H8200. BUNNO is set only after its check passes, so the split below always
					' uses the prefix for this entry.
					Select Case PLCdvComb(0).SelectedIndex
						Case 0
							If CInt(PLCdvNoText(0).Text) > PLCOMWMAX Then
								PLCdvNoText(0).Text = CStr(MixInteger(PLCdv1(1), PLCdv1(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は01FFH(511)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &HB100
							End If
						Case Else
							If CInt(PLCdvNoText(0).Text) > PLCOMDMAX Then
								PLCdvNoText(0).Text = CStr(MixInteger(PLCdv1(1), PLCdv1(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は7FFFH(32767)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &H8200
							End If
					End Select
					' Same split as in the protocol 0 block. Example: 300 with combo index 0 has
					' no bits above 16, so PLCdv1(0) = 300 and PLCdv1(1) = &HB100 + 0 = &HB100.
					ERRADR = CInt(PLCdvNoText(0).Text)
					NOWNO = ERRADR
					ERRADR = ERRADR And &HFF0000
					PLCdv1(0) = (NOWNO - ERRADR) And &HFFFF
					ERRADR = (NOWNO \ &H10000) And &HFF
					PLCdv1(1) = BUNNO + ERRADR
					' Entries 2 to 5 follow the same pattern; a failure in a later entry exits
					' after the earlier entries' PLCdv words were already rewritten.
					Select Case PLCdvComb(1).SelectedIndex
						Case 0
							If CInt(PLCdvNoText(1).Text) > PLCOMWMAX Then
								PLCdvNoText(1).Text = CStr(MixInteger(PLCdv2(1), PLCdv2(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は01FFH(511)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &HB100
							End If
						Case Else
							If CInt(PLCdvNoText(1).Text) > PLCOMDMAX Then
								PLCdvNoText(1).Text = CStr(MixInteger(PLCdv2(1), PLCdv2(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は7FFFH(32767)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &H8200
							End If
					End Select
					ERRADR = CInt(PLCdvNoText(1).Text)
					NOWNO = ERRADR
					ERRADR = ERRADR And &HFF0000
					PLCdv2(0) = (NOWNO - ERRADR) And &HFFFF
					ERRADR = (NOWNO \ &H10000) And &HFF
					PLCdv2(1) = BUNNO + ERRADR
					Select Case PLCdvComb(2).SelectedIndex
						Case 0
							If CInt(PLCdvNoText(2).Text) > PLCOMWMAX Then
								PLCdvNoText(2).Text = CStr(MixInteger(PLCdv3(1), PLCdv3(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は01FFH(511)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &HB100
							End If
						Case Else
							If CInt(PLCdvNoText(2).Text) > PLCOMDMAX Then
								PLCdvNoText(2).Text = CStr(MixInteger(PLCdv3(1), PLCdv3(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は7FFFH(32767)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &H8200
							End If
					End Select
					ERRADR = CInt(PLCdvNoText(2).Text)
					NOWNO = ERRADR
					ERRADR = ERRADR And &HFF0000
					PLCdv3(0) = (NOWNO - ERRADR) And &HFFFF
					ERRADR = (NOWNO \ &H10000) And &HFF
					PLCdv3(1) = BUNNO + ERRADR
					Select Case PLCdvComb(3).SelectedIndex
						Case 0
							If CInt(PLCdvNoText(3).Text) > PLCOMWMAX Then
								PLCdvNoText(3).Text = CStr(MixInteger(PLCdv4(1), PLCdv4(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は01FFH(511)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &HB100
							End If
						Case Else
							If CInt(PLCdvNoText(3).Text) > PLCOMDMAX Then
								PLCdvNoText(3).Text = CStr(MixInteger(PLCdv4(1), PLCdv4(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は7FFFH(32767)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &H8200
							End If
					End Select
					ERRADR = CInt(PLCdvNoText(3).Text)
					NOWNO = ERRADR
					ERRADR = ERRADR And &HFF0000
					PLCdv4(0) = (NOWNO - ERRADR) And &HFFFF
					ERRADR = (NOWNO \ &H10000) And &HFF
					PLCdv4(1) = BUNNO + ERRADR
					' Last entry; reaching its split means all five device numbers passed.
					Select Case PLCdvComb(4).SelectedIndex
						Case 0
							If CInt(PLCdvNoText(4).Text) > PLCOMWMAX Then
								PLCdvNoText(4).Text = CStr(MixInteger(PLCdv5(1), PLCdv5(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は01FFH(511)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &HB100
							End If
						Case Else
							If CInt(PLCdvNoText(4).Text) > PLCOMDMAX Then
								PLCdvNoText(4).Text = CStr(MixInteger(PLCdv5(1), PLCdv5(0)))
								Dim TITLE As String
								Dim MESSAGE As String
								Dim RESP As MsgBoxResult
								TITLE = "TOLINE Ethernet"
								MESSAGE = "デバイス番号設定は7FFFH(32767)以下の範囲です" & vbCrLf & "入力を無視します"
								RESP = MsgBox(MESSAGE, MsgBoxStyle.OKOnly, TITLE)
								Exit Sub
							Else
								BUNNO = &H8200
							End If
					End Select
					ERRADR = CInt(PLCdvNoText(4).Text)
					NOWNO = ERRADR
					ERRADR = ERRADR And &HFF0000
					PLCdv5(0) = (NOWNO - ERRADR) And &HFFFF
					ERRADR = (NOWNO \ &H10000) And &HFF
					PLCdv5(1) = BUNNO + ERRADR
				End If
				' Reached only when both ports and all five device entries passed. ToLnPalChgFl =
				' 1 marks the settings as changed, and FromOle(&HFF) is red in the OLE BGR layout,
				' shown on frmMon.Command1 alongside the now visible TolFlcansBtn.
				ToLnPalChgFl = 1
				frmMon.Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
				frmMon.TolFlcansBtn.Visible = True
				' ToLPalDSP runs while this form is still open, after every shared value above has
				' been set; Me.Close follows it.
				ToLPalDSP()
				Me.Close()
			End If
		End If
		
	End Sub
	
End Class
