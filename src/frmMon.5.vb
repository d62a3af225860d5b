' Part of the frmMon form. It gathers named controls into indexed arrays: 512 LED picture boxes,
' plus 32 pairs of high and low byte text boxes. It also handles the monitor button. Online, the
' button starts or stops monitoring. Offline, it checks the hex text in each box pair, packs it
' into one of several buffers chosen by ToLnDspTp, then calls OFLUaTX with a matching code.
' MakeLabelByteArray must run before Button_Mon_Click, because the click handler reads the text
' box arrays it fills.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form

#Region "Lamp"
    '******************************************************************************
    '   ランプ接続設定
    '******************************************************************************

	Private Sub MakePictureArray()

		Dim ii As Integer
		' ReDim 512 gives indexes 0 to 512, but only 0 to 511 are filled, so slot 512 stays
		' Nothing.
		ReDim PictureBox_IOLEDArray(512)
		For ii = 0 To 511
			PictureBox_IOLEDArray(ii) = Me.Controls.Item(("IOPLED" & CStr(ii)))
		Next 

	End Sub

	Public WithEvents Label_SlaveSetting As System.Windows.Forms.Label
#End Region

#Region "HEX"

    Private Sub MakeLabelByteArray()
        Dim ii As Integer

        ' Each array holds 33 slots, of which 0 to 31 are filled. The same index in the high and
        ' low arrays forms one pair, written to the high and low bytes of one value.
        ReDim TextBox_HiByteArray(32)
        For ii = 0 To 31
            ' CType on a missing control gives Nothing, and AddHandler on Nothing throws, so every
            ' control named here must exist on the form.
            TextBox_HiByteArray(ii) = CType(Controls("_IoBtUTx_" & CStr(ii)), System.Windows.Forms.TextBox)
            AddHandler TextBox_HiByteArray(ii).TextChanged, AddressOf TextBox_HiByteArray_changed
        Next ii

        ReDim TextBox_LoByteArray(32)
        For ii = 0 To 31
            TextBox_LoByteArray(ii) = CType(Controls("_IoBtDTx_" & CStr(ii)), System.Windows.Forms.TextBox)
            AddHandler TextBox_LoByteArray(ii).TextChanged, AddressOf TextBox_LoByteArray_changed
        Next ii

    End Sub

#End Region

#Region "monitoring"

    Private Sub Button_Mon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Mon.Click
        Dim ii As Short
        Dim wkdt As Integer

        ' ComConn runs first on every click, whether the form is online or offline.
        Call ComConn() 'ｳｨﾝﾄﾞｳ表示に切り替わった場合に 

        If OflMode = 0 Then
            If ToLnDSPmode = 0 Then
                ' If UntWtchk fails, the handler exits before showLEDdata, so the display is not
                ' refreshed.
                If UntWtchk() = False Then
                    Exit Sub
                End If

                UaTXrq(0) = 21
                UaTXrq(1) = 22

                UaTXrq(2) = 23
                UaTXrq(3) = 24

                ' ToLnDSPmode works as a toggle: 0 means idle, and 1 means monitoring.
                ToLnDSPmode = 1

                Call StartMonitoring()
            Else
                ToLnDSPmode = 0
                Call StopMonitoring()
            End If
        Else

            ' Offline, ToLnDspTp picks the target buffer and the OFLUaTX code: 0 gives ToLDtRxBf
            ' and 6, 1 gives ToLLtRxBf and 7, 2 gives SlbStatus and 11, 3 gives ToLnDFlg and 10.
            OFLWordDchg = 0
            Select Case ToLnDspTp
                Case 0

                    'IoBt書込み
                    For ii = 0 To 31
                        Call IoBtHexDsp(ii, 3) : If (IsHex(TextBox_HiByteArray(ii).Text) = True) And (IsHex(TextBox_LoByteArray(ii).Text) = True) Then
                            ' Each SlbStDtVr word serves two boxes on page ToLnDSPno: its low byte
                            ' for even ii and its high byte for odd ii. Bits 0 to 2 of that byte
                            ' set the mask. Example: ii=5 and page 1 read word 18. If it is
                            ' &H0500, then wkdt=5, so the pair "12","34" gives &H1234 And &HF = 4.
                            wkdt = SlbStDtVr(Fix(ii / 2) + (ToLnDSPno * 16))
                            wkdt = wkdt And &HFFFF
                            If (ii And 1) = 0 Then
                                wkdt = wkdt And 7
                            Else
                                wkdt = wkdt \ 256
                                wkdt = wkdt And 7
                            End If
                            ' Setting 4 keeps bits 4 to 7, 5 keeps bits 0 to 3, 6 stores 0, and
                            ' any other setting stores the full 16-bit value. The result goes to
                            ' index ii + page*32.
                            Select Case wkdt
                                Case 4
                                    ToLDtRxBf(ii + (ToLnDSPno * 32)) = ((ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text)) And &HF0)
                                Case 5
                                    ToLDtRxBf(ii + (ToLnDSPno * 32)) = ((ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text)) And &HF)
                                Case 6
                                    ToLDtRxBf(ii + (ToLnDSPno * 32)) = 0
                                Case Else
                                    ToLDtRxBf(ii + (ToLnDSPno * 32)) = (ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text))
                            End Select
                        End If
                    Next ii
                    Call OFLUaTX(6)
                Case 1

                    'LtBt書込み
                    For ii = 0 To 31
                        Call IoBtHexDsp(ii, 3) : If (IsHex(TextBox_HiByteArray(ii).Text) = True) And (IsHex(TextBox_LoByteArray(ii).Text) = True) Then
                            ' Same decoding as the IoBt case, but the results go to ToLLtRxBf.
                            wkdt = SlbStDtVr(Fix(ii / 2) + (ToLnDSPno * 16))
                            wkdt = wkdt And &HFFFF
                            If (ii And 1) = 0 Then
                                wkdt = wkdt And 7
                            Else
                                wkdt = wkdt \ 256
                                wkdt = wkdt And 7
                            End If
                            Select Case wkdt
                                Case 4
                                    ToLLtRxBf(ii + (ToLnDSPno * 32)) = ((ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text)) And &HF0)
                                Case 5
                                    ToLLtRxBf(ii + (ToLnDSPno * 32)) = ((ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text)) And &HF)
                                Case 6
                                    ToLLtRxBf(ii + (ToLnDSPno * 32)) = 0
                                Case Else
                                    ToLLtRxBf(ii + (ToLnDSPno * 32)) = (ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text))
                            End Select
                        End If
                    Next ii
                    Call OFLUaTX(7)

                Case 2

                    For ii = 0 To 31
                        ' This case uses only the low boxes, each limited to one hex digit. The
                        ' rightmost character is kept, so "3F" becomes "F".
                        If Len(TextBox_LoByteArray(ii).Text) >= 2 Then

                            Call MsgBox("入力範囲は 16進 1桁です" & vbCrLf & "2桁以上を無視します ", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
                            OFLWdsVlrs = 1
                            TextBox_LoByteArray(ii).Text = Microsoft.VisualBasic.Right(UCase(TextBox_LoByteArray(ii).Text), 1)

                        Else
                            OFLWdsVlrs = 1
                            TextBox_LoByteArray(ii).Text = CStr(IoBtHex0(UCase(TextBox_LoByteArray(ii).Text))) ' ますは登録
                        End If
                        OFLWdsVlrs = 0
                        ' A nonzero Mod result counts as True, so a pair is stored once ii reaches
                        ' its odd member. The odd box goes to the high byte and the even box to
                        ' the low byte. Example: ii=3 writes SlbStatus(1 + page*16).
                        If Fix(ii) Mod 2 Then
                            If (IsHex(TextBox_LoByteArray(ii - 1).Text) = True) And (IsHex(TextBox_LoByteArray(ii).Text) = True) Then
                                SlbStatus((Fix(ii / 2) + (ToLnDSPno * 16))) = (CDbl(hxdchk(VB6.Format(TextBox_LoByteArray(ii).Text, "0"))) * (2 ^ 8)) + CDbl(hxdchk(VB6.Format(TextBox_LoByteArray(ii - 1).Text, "0")))
                            End If
                        End If
                    Next ii

                    Call OFLUaTX(11)
                Case 3

                    'DiFlg書込み
                    For ii = 0 To 15
                        Call IoBtHexDsp(ii, 3) : If (IsHex(TextBox_HiByteArray(ii).Text) = True) And (IsHex(TextBox_LoByteArray(ii).Text) = True) Then
                            ToLnDFlg(ii) = ASC2toByHex(TextBox_HiByteArray(ii).Text) * 256 + ASC2toByHex(TextBox_LoByteArray(ii).Text)
                        End If
                    Next ii
                    Call OFLUaTX(10)
            End Select
        End If
        ' The LED display is refreshed on every path except the early UntWtchk exit.
        Call showLEDdata()
    End Sub

    Private Sub IoBtHexDsp(ByVal ii As Short, ByVal ln As Short)
        ' If either box reaches ln characters, both boxes are trimmed to their rightmost ln-1
        ' upper-case characters. With ln=3, "1A2" becomes "A2".
        If (Len(TextBox_HiByteArray(ii).Text) >= ln) Or (Len(TextBox_LoByteArray(ii).Text) >= ln) Then
            Call MsgBox("入力範囲は 16進 " & ln - 1 & "桁です" & vbCrLf & ln & "桁以上を無視します ", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
            ' OFLWdsVlrs is held at 1 only while this routine rewrites the box text, and is set
            ' back to 0 afterwards.
            OFLWdsVlrs = 1
            TextBox_HiByteArray(ii).Text = Microsoft.VisualBasic.Right(UCase(TextBox_HiByteArray(ii).Text), (ln - 1))
            TextBox_LoByteArray(ii).Text = Microsoft.VisualBasic.Right(UCase(TextBox_LoByteArray(ii).Text), (ln - 1))

        Else
            OFLWdsVlrs = 1
            TextBox_HiByteArray(ii).Text = CStr(IoBtHex0(UCase(TextBox_HiByteArray(ii).Text))) ' ますは登録
            TextBox_LoByteArray(ii).Text = CStr(IoBtHex0(UCase(TextBox_LoByteArray(ii).Text))) ' ますは登録
        End If
        OFLWdsVlrs = 0
    End Sub

#End Region

End Class
