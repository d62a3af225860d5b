''' <summary>
''' Runs a one-request-at-a-time exchange with a unit over the serial port frmMon.Com1, driven by
''' repeated calls to DoCom. Request codes wait in the queue UaTXrq, with the head at index 0.
''' UaTXstart turns the head code into an ASCII frame, keeps it in UaTXbuf and sends it. DoCom then
''' waits until RcvStep reaches 2, and UaRXanlis checks UaRXbuf and unpacks the reply into shared
''' globals through ASC4toWdHex and hxdchk. An accepted reply shifts the queue by one, while a
''' missing or rejected one leads to a resend or, after enough timeouts, the alarm dialog. SlbATCjob
''' runs first on every call and moves the SlbATCmod sequence forward by loading the queue.
''' </summary>
Module mdlCom

    ''' <summary>
    ''' Length of the frame UaRXanlis is checking. It is set only for replies that start with ESC,
    ''' and those are the only ones whose checksum and fields are read.
    ''' </summary>
    Private UaLeng As Integer

    ''' <summary>
    ''' Each call does at most one thing: handle a received reply, resend or raise the alarm, or
    ''' send the next request. It returns early whenever it must wait for the next call.
    ''' </summary>
    Public Sub DoCom()
        SlbATCjob()
        If OflMode = 0 And ToLnDSPmode = 0 Then
            If SlbATCmod < 2 Then
                If (System.Drawing.ColorTranslator.ToOle(frmMon.Command1.BackColor) = 255 Or System.Drawing.ColorTranslator.ToOle(frmMon.Btn_FileWrite.BackColor) = 255) Then
                    If Not frmMon.TolFlcansBtn.Visible Then
                        If frmMon.TolPalRdBtn.Visible Then
                            frmMon.TolFlcansBtn.Visible = True
                        End If
                    End If
                End If
            End If
        End If

        If UaTRXFlg <> 0 Then
            Select Case UaPRTmd
                Case 1          '送受信待ち
                    ' RcvStep 2 is taken as a full reply waiting in UaRXbuf. It is reset before
                    ' analysis so that the next receive starts fresh.
                    If RcvStep = 2 Then
                        RcvStep = 0
                        ' A rejected reply does not exit. It falls through to the retry code
                        ' below, just as a timeout does.
                        If UaRXanlis() Then
                            If frmMon.Command1.Enabled = False Then
                                frmMon.Command1.Enabled = True
                            End If
                            ' The completion messages appear only while TolComCfl marks a pending
                            ' user command: 1 after request 24 and 2 after request 4. Clearing the
                            ' flag keeps the message from showing again.
                            If UaTXrq(0) = 24 And TolComCfl = 1 And ToLnDSPmode <> 1 Then
                                MsgBox("多重からの設定読み出しが完了しました", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
                                TolComCfl = 0
                            End If
                            If UaTXrq(0) = 4 And TolComCfl = 2 Then
                                MsgBox("多重への設定転送が完了しました", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
                                TolComCfl = 0
                            End If
                            ' Drops the finished head and moves the rest up one place. For example
                            ' 18,20,17,15,21,0,0 becomes 20,17,15,21,0,0,0.
                            UaTXrq(0) = UaTXrq(1)
                            UaTXrq(1) = UaTXrq(2)
                            UaTXrq(2) = UaTXrq(3)
                            UaTXrq(3) = UaTXrq(4)
                            UaTXrq(4) = UaTXrq(5)
                            UaTXrq(5) = UaTXrq(6)
                            UaTXrq(6) = 0
                            ' With UaPRTmd back at 0, the next call takes the send branch for the
                            ' new head. The Exit Sub leaves that send to the next call.
                            UaPRTmd = 0
                            TolUaRXErFl = 0
                            ' The colour is reset only when the last reply to request 20 reported
                            ' no current abnormality.
                            If TolAbnrmNow = 0 And System.Drawing.ColorTranslator.ToOle(frmMon.EmDspBtn.BackColor) = 255 Then
                                frmMon.EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(12632256)
                            End If
                            TolUaRXTmCo = 0
                            Exit Sub
                        End If
                    Else
                        ' No reply yet and no timeout flagged, so the timer is re-armed and the
                        ' wait goes on. A nonzero TolUaRXTmO falls through to the retry code.
                        If TolUaRXTmO = 0 Then
                            If Not frmMon.tmrRcvTimeout.Enabled Then
                                frmMon.tmrRcvTimeout.Enabled = True
                            End If
                            Exit Sub
                        End If
                    End If
                    TolUaRXTmO = 0
                    ' TolUaRXTmCo is only tested and cleared here. UaPRTmd stays 1 and the queue
                    ' is unchanged, so after the dialog closes the same request is waited on
                    ' again.
                    If TolUaRXTmCo >= 10 Then
                        frmMon.EmDspBtn.Text = "異常発生" & vbCrLf & "詳細を表示"
                        frmMon.EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(255)
                        TolUaRXErFl = 1
                        TolUaRXTmCo = 0
                        If Not frmMon.Command1.Enabled Then
                            frmMon.TolFlcansBtn.Visible = True
                        End If
                        frmAlmDisp.ShowDialog()
                    Else
                        ' This resends the saved frame unchanged; the request stays at the head of
                        ' the queue and UaPRTmd stays 1, so its reply is waited on. While the port
                        ' is closed nothing is sent and the wait simply times out again.
                        RcvStep = 0
                        If frmMon.Com1.PortOpen Then frmMon.Com1.Output = UaTXbuf
                        frmMon.tmrRcvTimeout.Enabled = True
                    End If

                Case Else       '送信要求待ち
                    ' A fresh batch is built only when the queue is empty. A queued head goes
                    ' straight to the send code below.
                    If UaTXrq(0) = 0 Then
                        ' TolUatxRQ is a one-shot flag. In SlbATCmod 2 it queues request 23. In
                        ' display mode it queues reads chosen by ToLnDspTp, for example
                        ' 18,20,17,15,21 for type 0.
                        If TolUatxRQ = 1 Then
                            TolUatxRQ = 0
                            If SlbATCmod = 2 Then
                                UaTXrq(0) = 23
                            Else
                                If ToLnDSPmode = 1 Then
                                    Select Case ToLnDspTp
                                        Case 0
                                            UaTXrq(0) = 18
                                            UaTXrq(2) = 17
                                            UaTXrq(3) = 15
                                        Case 1
                                            UaTXrq(0) = 19
                                            UaTXrq(2) = 17
                                            UaTXrq(3) = 15
                                        Case Else
                                            UaTXrq(0) = 17
                                    End Select
                                    UaTXrq(1) = 20
                                    UaTXrq(4) = 21
                                End If
                            End If
                        Else
                            ' On the offline timer request, OFLUaTX is called for 15 and 20, and
                            ' the head is then sent as those calls leave it.
                            If OfltimRQ = 1 Then
                                OfltimRQ = 0
                                OFLUaTX(15)
                                OFLUaTX(20)
                            Else
                                ' Neither flag is set, so nothing is sent and the port stays idle.
                                Exit Sub
                            End If
                        End If
                    End If
                    ' The receive state is reset before sending, so a stale RcvStep or timeout
                    ' flag cannot be taken as this request's reply.
                    UaTRXFlg = 2
                    UaTRXtrm = 3
                    RcvStep = 0
                    UaTXstart(UaTXrq(0))
                    UaPRTmd = 1
                    TolUaRXTmO = 0
                    frmMon.tmrRcvTimeout.Enabled = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Advances a sequence kept in SlbATCmod. Stage 2 waits for a nonzero TolRes(0) and an empty
    ''' queue, then queues 21,3,1 and moves to stage 3. Stage 3 waits until TolRes(0) is 0 and the
    ''' queue has drained, then returns to 0 and restores the monitor screen.
    ''' </summary>
    Public Sub SlbATCjob()
        Select Case SlbATCmod
            Case 2
                If TolRes(0) <> 0 And UaTXrq(0) = 0 Then
                    UaTXrq(0) = 21
                    TolRes(0) = 0
                    UaTXrq(1) = 3
                    SlbATCVr = 0
                    UaTXrq(2) = 1
                    SlbATCmod = 3
                End If
            Case 3
                If TolRes(0) = 0 And UaTXrq(0) = 0 Then
                    SlbATCmod = 0
                    frmMon.SetingEna()
                    frmMon.Button_Mon.Visible = True
                    frmMon.EmDspBtn.Visible = True
                    frmMon.Btn_FileWrite.BackColor = System.Drawing.ColorTranslator.FromOle(255)
                    ToLPalDSP()
                    ' TolComCfl 3 marks a user-started run, so the completion message is shown
                    ' only once, at the end of stage 3.
                    If TolComCfl = 3 Then
                        MsgBox("子局機能自動設定が完了しました", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
                        TolComCfl = 0
                    End If

                End If
        End Select
    End Sub

    ''' <summary>
    ''' Codes 1 to 11 build write frames: ESC, "W", the address from UaTXAddDtcTB and 4-digit hex
    ''' words. Codes 15 to 24 build bare read frames with "R". Any other code falls back to the read
    ''' frame for 15. Case 1, for example, carries 4+128+1 = 133 words, which is 532 hex characters.
    ''' </summary>
    Public Sub UaTXstart(ByRef rq As Short)
        Dim nn As Short
        Dim uatx As String
        Dim bf(9) As String

        Select Case rq
            Case 1          '局設定要求
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq) & WdHextoASC(TolmodVr, 4) & WdHextoASC(EndADDVr, 4) & WdHextoASC(ToltypeVr, 4) & WdHextoASC(SlbATCVr, 4)
                For nn = 0 To 127
                    uatx = uatx & WdHextoASC(SlbStDtVr(nn), 4)
                Next
                uatx = uatx & WdHextoASC(LineEstVr, 4)
            Case 2          '送信ADD書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For nn = 0 To 127
                    uatx = uatx & WdHextoASC(ToLnDmAr(nn, 0), 4) & WdHextoASC(ToLnDmAr(nn, 1), 4)
                Next
            Case 3          '受信ADD書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq)
                ' The receive half of ToLnDmAr is rows 128-255, sent as two words per row. The
                ' TolRes words and TolAligDM follow after it.
                For nn = 128 To 255
                    uatx = uatx & WdHextoASC(ToLnDmAr(nn, 0), 4) & WdHextoASC(ToLnDmAr(nn, 1), 4)
                Next
                uatx = uatx & WdHextoASC(TolRes(0), 4) & WdHextoASC(TolRes(1), 4) & WdHextoASC(TolRes(2), 4) & WdHextoASC(TolRes(3), 4) & WdHextoASC(TolAligDM, 4)
            Case 4          'PLCイーサ通信信手順設定書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq) & WdHextoASC(EthProtSel, 4) & WdHextoASC(EthTxItv, 4) & WdHextoASC(EthTmout, 4) & WdHextoASC(RetryNMBCo, 4) & WdHextoASC(PLCdv1(0), 4) & WdHextoASC(PLCdv1(1), 4) & WdHextoASC(PLCdv2(0), 4) & WdHextoASC(PLCdv2(1), 4) _
& WdHextoASC(PLCdv3(0), 4) & WdHextoASC(PLCdv3(1), 4) & WdHextoASC(PLCdv4(0), 4) & WdHextoASC(PLCdv4(1), 4) & WdHextoASC(PLCdv5(0), 4) & WdHextoASC(PLCdv5(1), 4) & WdHextoASC(PLCdv6(0), 4) & WdHextoASC(PLCdv6(1), 4) & WdHextoASC(PLCCOmArFl, 4) & WdHextoASC(EthIPadd(0), 4) _
& WdHextoASC(EthIPadd(1), 4) & WdHextoASC(EthSbNtMsk(0), 4) & WdHextoASC(EthSbNtMsk(1), 4) & WdHextoASC(EthIPport, 4) & WdHextoASC(EthIPaddPLC(0), 4) & WdHextoASC(EthIPaddPLC(1), 4) & WdHextoASC(EthIPportPLC, 4) & WdHextoASC(NodeNMB, 4)

            Case 5          '運転状態書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq) & WdHextoASC(UnitStatus, 4)
                For nn = 0 To 15
                    uatx = uatx & WdHextoASC(ToLnDFlg(nn), 4)
                Next
                For nn = 0 To 127
                    uatx = uatx & WdHextoASC(SlbStatus(nn), 4)
                Next
            Case 6          '拡張DM受信データ書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For nn = 0 To 255
                    uatx = uatx & WdHextoASC(ToLDtRxBf(nn), 4)
                Next
            Case 7          '下り伝送路回線DM受信データ書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For nn = 0 To 255
                    uatx = uatx & WdHextoASC(ToLLtRxBf(nn), 4)
                Next
            Case 8          '異常履歴16バイト書込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq) & WdHextoASC(TolAbnrmNow, 4)
            Case 9          '運転状態だけ書込み要求
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq) & WdHextoASC(UnitStatus, 4)
            Case 10         'コマンドステータスだけの書き込み
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For nn = 0 To 15
                    uatx = uatx & WdHextoASC(ToLnDFlg(nn), 4)
                Next
            Case 11
                uatx = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For nn = 0 To 127
                    uatx = uatx & WdHextoASC(SlbStatus(nn), 4)
                Next
            Case 15 To 24
                uatx = Chr(27) & "R" & UaTXAddDtcTB(rq)
            Case Else
                uatx = Chr(27) & "R" & UaTXAddDtcTB(15)
        End Select
        ' Only write frames get the two-digit checksum. Read frames end right after the address.
        If rq <= 11 Then
            uatx = uatx & UaSumCHK(uatx)
        End If
        uatx = uatx & vbCrLf
        ' UaTXbuf keeps this frame even when the port is closed, so that DoCom's retry resends
        ' this request and not an earlier one.
        UaTXbuf = uatx
        ' With the port closed, only the message is shown. DoCom still goes on to wait, so the
        ' request later times out and is resent from UaTXbuf.
        If frmMon.Com1.PortOpen Then
            frmMon.Com1.Output = uatx
        Else
            MsgBox("通信が切断されています" & vbCrLf & "ユニットの接続、サポートツール設定や電源を確認して後、接続して下さい", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
        End If
    End Sub

    ''' <summary>
    ''' Gives exactly mj uppercase hex digits, padded with zeros on the left or cut to the rightmost
    ''' mj. With mj = 4, 255 gives "00FF", 70000 (&amp;H11170) gives "1170" and -1 ("FFFFFFFF")
    ''' gives "FFFF".
    ''' </summary>
    Private Function WdHextoASC(ByRef dd As Integer, ByRef mj As Short) As String
        Dim ny As Short, nn As Short
        Dim hxstr As String
        hxstr = Hex(dd)
        ny = Len(hxstr)
        WdHextoASC = ""
        If ny >= mj Then
            ny = mj
        Else
            For nn = 1 To mj - ny
                WdHextoASC = WdHextoASC & "0"
            Next
        End If
        WdHextoASC = WdHextoASC & Right(hxstr, ny)
    End Function

    ''' <summary>
    ''' The checksum is the character-code sum modulo 256 as two hex digits; the caller appends it.
    ''' "AB" sums to 131 and gives "83"; a sum of 300 wraps to 44, "2C".
    ''' </summary>
    Private Function UaSumCHK(ByRef ual As String) As String
        Dim length, cccw As Short, d, ikuta As Object
        Dim data As String
        length = Len(ual)
        ikuta = 0
        For cccw = 1 To length
            data = Mid(ual, cccw, 1)
            ikuta = ikuta + Asc(data)
        Next
        Do While ikuta >= 256
            ikuta = ikuta - 256
        Loop
        ' Each nibble becomes one hex character, so the result is always two characters. A sum of
        ' 5 gives "05".
        d = Fix(ikuta / 16)
        ikuta = ikuta - d * 16
        d = Hex(d)
        ikuta = Hex(ikuta)
        UaSumCHK = d & ikuta
    End Function

    ''' <summary>
    ''' A frame starting with ESC and "A", at least 11 characters long, is accepted only while the
    ''' head request is a read (above 11). A frame starting with ACK (Chr 6) ends at once: true for
    ''' a write head, false for a read. Any other first character is rejected.
    ''' </summary>
    Private Function UaRXanlis() As Boolean
        Dim chk, hhs, hssm As Object
        Dim ii As Short
        Dim hen As String

        hen = Mid(UaRXbuf, 1, 1)
        Select Case hen
            Case Chr(27)
                UaLeng = Len(UaRXbuf)
                hen = Mid(UaRXbuf, 2, 1)
                If hen <> "A" Then
                    Return (False)
                Else
                    If UaLeng >= 11 Then
                        If UaTXrq(0) > 11 Then
                            '局設定要求以外のコマンドレシーブ
                        Else
                            Return (False)
                        End If
                    Else
                        Return (False)
                    End If
                End If
            Case Chr(6)
                If UaTXrq(0) > 11 Then
                    Return (False)
                Else
                    Return (True)
                End If
                '受領書を受けたので、速やかに終るの事

            Case Else
                Return (False)
        End Select
        ' The two checksum digits sit 3 and 2 characters from the end, and everything before them
        ' is summed. For a 20-character frame, characters 17 and 18 hold the checksum and
        ' characters 1-16 are summed modulo 256.
        chk = hxdchk(Mid(UaRXbuf, UaLeng - 3, 1))
        hssm = hxdchk(Mid(UaRXbuf, UaLeng - 2, 1))
        chk = chk * 16
        chk = chk + hssm
        hhs = 0

        For ii = 1 To UaLeng - 4
            hhs = hhs + Asc(Mid(UaRXbuf, ii, 1))
        Next
        Do While hhs >= 256
            hhs = hhs - 256
        Loop
        If chk <> hhs Then
            Return (False)
        End If

        ' The fields are parsed by the request at the head, because the reply carries no code of
        ' its own. The first data word is at offset 2, just after ESC and "A", and each later word
        ' follows 4 characters on.
        Select Case UaTXrq(0)
            Case 15         'データ送信

                For ii = 0 To 255
                    ToLDtTxBf(ii) = ASC4toWdHex(ii * 4 + 2)
                Next

            Case 16         'データ受信
                TolTpSUB = 1
                TolType = ASC4toWdHex(2)
                TolSoftVer = ASC4toWdHex(6)
                Reserv0_2 = ASC4toWdHex(10)

                showLEDdata()
                frmMon.MonPalDtDSP()
            Case 17         '運転状態読み出し
                UnitStatus = ASC4toWdHex(2)
                ' In this reply the word at offset 6 is skipped. ToLnDFlg(0) is at offset 10,
                ' ToLnDFlg(15) at 70 and SlbStatus(0) at 74.
                For ii = 0 To 15
                    ToLnDFlg(ii) = ASC4toWdHex((ii + 1) * 4 + 6)
                Next
                For ii = 0 To 127
                    SlbStatus(ii) = ASC4toWdHex((ii + 17) * 4 + 6)
                Next
            Case 18         '拡張DM受信
                For ii = 0 To 255
                    ToLDtRxBf(ii) = ASC4toWdHex(ii * 4 + 2)
                Next
            Case 19         '下り伝送路DM受信
                For ii = 0 To 255
                    ToLLtRxBf(ii) = ASC4toWdHex(ii * 4 + 2)
                Next
            Case 20         'MNTバッファのエラー読み出しコマンド
                TolAbnrmHis(0) = ASC4toWdHex(6)
                TolAbnrmHis(1) = ASC4toWdHex(10)
                TolAbnrmHis(2) = ASC4toWdHex(14)
                TolAbnrmHis(3) = ASC4toWdHex(18)
                TolAbnrmHis(4) = ASC4toWdHex(22)
                ' In offline mode TolAbnrmNow is left alone, so only the history words change.
                If OflMode = 0 Then
                    TolAbnrmNow = ASC4toWdHex(2)
                End If

                ' OFLdsPNchg is set only for the span of this showLEDdata call and is cleared
                ' again afterwards.
                OFLdsPNchg = 1
                showLEDdata()
                OFLdsPNchg = 0
            Case 21         '局設定読み出し要求コマンドの受信 
                TolmodVr = ASC4toWdHex(2)
                EndADDVr = ASC4toWdHex(6)
                ToltypeVr = ASC4toWdHex(10)
                SlbATCVr = ASC4toWdHex(14)

                For ii = 0 To 127
                    ' SlbStDtVr(ii) lies at 4*ii+18, so entry 127 ends at offset 526 and LineEstVr
                    ' follows at 530. This matches the write layout of request 1.
                    SlbStDtVr(ii) = CInt(ASC4toWdHex((ii + 3) * 4 + 6) And &HFFFFI)
                Next

                LineEstVr = ASC4toWdHex(530)

            Case 22         '送信ADD読み出し要求コマンドの受信
                For ii = 0 To 127
                    ' Each row takes 8 characters, two words: row ii is at 8*ii+2 and 8*ii+6.
                    ToLnDmAr(ii, 0) = ASC4toWdHex(ii * 8 + 2)
                    ToLnDmAr(ii, 1) = ASC4toWdHex(ii * 8 + 6)
                Next
            Case 23         '受信ADD読み出し要求コマンドの受信
                For ii = 128 To 255
                    ToLnDmAr(ii, 0) = ASC4toWdHex((ii - 128) * 8 + 2)
                    ToLnDmAr(ii, 1) = ASC4toWdHex((ii - 128) * 8 + 6)
                Next

                ' After the loop ii has its exit value 256, so TolRes(0) is read at (256-128)*8+2
                ' = 1026 and TolRes(1) at 1030.
                TolRes(0) = ASC4toWdHex((ii - 128) * 8 + 2)
                TolRes(1) = ASC4toWdHex((ii - 128) * 8 + 6)
            Case 24         'PLCイーサの通信パラメーターの読み出し
                EthProtSel = ASC4toWdHex(2)        '通信手順A/B 切替
                EthTxItv = ASC4toWdHex(6)          '送信間隔（送受信周期）
                EthTmout = ASC4toWdHex(10)          '応答監視時間
                RetryNMBCo = ASC4toWdHex(14)          'リトライ回数

                PLCdv1(0) = ASC4toWdHex(18)        'PLC計算機1 IP ADD
                PLCdv1(1) = ASC4toWdHex(22)        'PLC計算機1 IP ADD  

                PLCdv2(0) = ASC4toWdHex(26)        'PLC計算機2 IP ADD
                PLCdv2(1) = ASC4toWdHex(30)        'PLC計算機2 IP ADD

                PLCdv3(0) = ASC4toWdHex(34)        'PLC計算機3 IP ADD
                PLCdv3(1) = ASC4toWdHex(38)        'PLC計算機3 IP ADD

                PLCdv4(0) = ASC4toWdHex(42)       'PLC計算機4 IP ADD
                PLCdv4(1) = ASC4toWdHex(46)        'PLC計算機4 IP ADD

                PLCdv5(0) = ASC4toWdHex(50)        'PLC計算機5 IP ADD
                PLCdv5(1) = ASC4toWdHex(54)        'PLC計算機5 IP ADD

                PLCdv6(0) = ASC4toWdHex(58)        'PLC計算機6 IP ADD
                PLCdv6(1) = ASC4toWdHex(62)        'PLC計算機6 IP ADD

                PLCCOmArFl = ASC4toWdHex(66)          '通信相手確定フラグ

                EthIPadd(0) = ASC4toWdHex(70)      '内部局IPｱﾄﾞﾚｽ
                EthIPadd(1) = ASC4toWdHex(74)      '内部局IPｱﾄﾞﾚｽ

                EthSbNtMsk(0) = ASC4toWdHex(78)      '内部局サブネットマスク
                EthSbNtMsk(1) = ASC4toWdHex(82)      '内部局サブネットマスク

                EthIPport = ASC4toWdHex(86)          '内部局 IPポート

                EthIPaddPLC(0) = ASC4toWdHex(90)      '相手先IPｱﾄﾞﾚｽ
                EthIPaddPLC(1) = ASC4toWdHex(94)      '相手先IPｱﾄﾞﾚｽ
                EthIPportPLC = ASC4toWdHex(98)        '相手先 IPポート
                NodeNMB = ASC4toWdHex(102)         '相手先機番

                ' Each 16-bit word holds two address bytes, low byte first. A word of &H0102 gives
                ' element 0 = 2 and element 1 = 1.
                IpAddSbAr(0) = EthIPadd(0) And &HFF
                IpAddSbAr(1) = (EthIPadd(0) \ 256) And &HFF

                IpAddSbAr(2) = EthIPadd(1) And &HFF
                IpAddSbAr(3) = (EthIPadd(1) \ 256) And &HFF

                SbNtMskSbAr(0) = EthSbNtMsk(0) And &HFF
                SbNtMskSbAr(1) = (EthSbNtMsk(0) \ 256) And &HFF

                SbNtMskSbAr(2) = EthSbNtMsk(1) And &HFF
                SbNtMskSbAr(3) = (EthSbNtMsk(1) \ 256) And &HFF

                IpAddSbArPLC(0) = EthIPaddPLC(0) And &HFF
                IpAddSbArPLC(1) = (EthIPaddPLC(0) \ 256) And &HFF

                IpAddSbArPLC(2) = EthIPaddPLC(1) And &HFF
                IpAddSbArPLC(3) = (EthIPaddPLC(1) \ 256) And &HFF

                ToLPalDSP()
        End Select
        Return (True)
    End Function

    ''' <summary>
    ''' Turns one hex character into its value. Codes above &amp;H40 lose &amp;H37, so "A" (65)
    ''' gives 10 and "F" gives 15. Other codes lose &amp;H30, so "7" gives 7. The result comes back
    ''' as a String, which callers use in late-bound arithmetic.
    ''' </summary>
    Public Function hxdchk(ByRef hh As Object) As String
        Dim BB As Object
        BB = Asc(hh)
        If BB > &H40 Then
            BB = BB - &H37
        Else
            BB = BB - &H30
        End If
        Return (BB)
    End Function

    ''' <summary>
    ''' ii is a zero-based offset, and adding 1 gives the 1-based Mid position, so offset 2 reads
    ''' characters 3-6. "01A0" gives 256+160 = 416. The ByRef increment changes no caller variable,
    ''' because every call here passes an expression.
    ''' </summary>
    Public Function ASC4toWdHex(ByRef ii As Short) As String
        Dim aa0, aa1, aa2, aa3, tt As Object
        ii = ii + 1
        aa0 = Mid(UaRXbuf, ii, 1)
        aa1 = Mid(UaRXbuf, ii + 1, 1)
        aa2 = Mid(UaRXbuf, ii + 2, 1)
        aa3 = Mid(UaRXbuf, ii + 3, 1)
        tt = hxdchk(aa0) * &H1000
        tt = tt + (hxdchk(aa1) * &H100)
        tt = tt + (hxdchk(aa2) * &H10)
        tt = tt + hxdchk(aa3)
        Return (tt)
    End Function
End Module
