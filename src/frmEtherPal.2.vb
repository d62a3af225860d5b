' Backs the Ethernet PLC settings form. Load copies the shared settings into the controls:
' addresses, masks, ports, interval, timeout and the device words. It then selects a protocol in
' EthPROComb, and the protocol handler fills the five device rows. SEQslFLG lets that handler tell
' a selection made by code (1, no prompt) from one made by the user (0, confirm and reset to
' defaults). Two per-row buttons copy the row's input box into its decimal address box; one reads
' the input as hex and the other as decimal.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmEtherPal
	Inherits System.Windows.Forms.Form

	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	
    ''' <summary>
    ''' GetIndex gives the row of the control array that was clicked, so one handler serves every
    ''' row.
    ''' </summary>
    Private Sub DecChgBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DecChgBtn.Click
        Dim Index As Short = DecChgBtn.GetIndex(eventSender)

        If IsHex(PLCdvNoHEXText(Index).Text) = True Then

            ' The "&H" prefix makes CInt parse the text as hexadecimal, so an input of "3E8" shows
            ' as 1000. Option Strict Off lets the Integer go straight into Text. If IsHex rejects
            ' the input, the decimal box keeps its old value.
            PLCdvNoText(Index).Text = CInt("&H" & PLCdvNoHEXText(Index).Text)
        End If
	End Sub
	
    Private Sub EthPROComb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EthPROComb.SelectedIndexChanged
        Dim EthTempD4 As Integer
        ' Load sets SEQslFLG to 1 before it changes the selection, so that change skips this
        ' prompt and only redraws the rows. Only a user change, seen with the flag at 0, asks for
        ' confirmation.
        If SEQslFLG = 0 Then
            If MsgBox("プロトコル選択が変更されました、PLC設定を初期化して続けるなら【 OK 】" & vbCrLf & _
    "変更を中止するなら【 キャンセル 】をクリックして下さい", MsgBoxStyle.OkCancel, "PLC選択確認") = MsgBoxResult.Ok Then
                ' OK resets the port and all six device word pairs to the defaults for the chosen
                ' protocol. The fields keep the same timeout in the new unit.
                If EthPROComb.SelectedIndex = 0 Then
                    EthIPportPLC = 6001
                    PLCdv1(0) = 0 : PLCdv1(1) = &HA800
                    PLCdv2(0) = 1000 : PLCdv2(1) = &HA800
                    PLCdv3(0) = 2000 : PLCdv3(1) = &HA800
                    PLCdv4(0) = 3000 : PLCdv4(1) = &HA800
                    PLCdv5(0) = 3100 : PLCdv5(1) = &HA800
                    PLCdv6(0) = 4660 : PLCdv6(1) = &H6789
                    ' 250 ms steps hold 25 times as much as 10 ms steps. A timeout of 100 steps of
                    ' 10 ms (1000 ms) becomes 4 steps of 250 ms, and any value of 1000 or more
                    ' clamps to 40.
                    EthTmout = EthTmout / 25
                    If EthTmout > 40 Then
                        EthTmout = 40
                    ElseIf EthTmout < 1 Then
                        EthTmout = 1
                    End If
                    Text3.Text = EthTmout
                    Label5.Text = "タイムアウト 　　　  × 250ms"
                Else
                    EthIPportPLC = 9600
                    PLCdv1(0) = 0 : PLCdv1(1) = &H8200
                    PLCdv2(0) = 1000 : PLCdv2(1) = &H8200
                    PLCdv3(0) = 2000 : PLCdv3(1) = &H8200
                    PLCdv4(0) = 3000 : PLCdv4(1) = &H8200
                    PLCdv5(0) = 3100 : PLCdv5(1) = &H8200
                    PLCdv6(0) = 4660 : PLCdv6(1) = &H6789
                    ' 10 ms steps are 25 times finer. A timeout of 4 steps of 250 ms becomes 100,
                    ' and the result is held between 10 and 1000.
                    EthTmout = EthTmout * 25
                    If EthTmout > 1000 Then
                        EthTmout = 1000
                    ElseIf EthTmout < 10 Then
                        EthTmout = 10
                    End If
                    Text3.Text = EthTmout
                    Label5.Text = "タイムアウト 　　　  × 10ms"
                End If
                Text2.Text = EthIPportPLC
            Else
                ' On cancel, the flag is raised and the two-item combo is flipped back to the
                ' other index, which restores the previous choice. That assignment fires this
                ' handler again with SEQslFLG at 1, so the rows are redrawn without a prompt and
                ' the flag is cleared there. This call then exits.
                SEQslFLG = 1
                If EthPROComb.SelectedIndex = 0 Then
                    EthPROComb.SelectedIndex = 1
                Else
                    EthPROComb.SelectedIndex = 0
                End If
                Exit Sub
            End If
        End If
        ' From here both paths redraw the rows from the shared device words. PLCdv6 is set above
        ' but is not shown in any row.
        If EthPROComb.SelectedIndex = 0 Then
            EthProtSel = 0
            ' This index matches the current selection, so no new change event is raised.
            EthPROComb.SelectedIndex = 0
            ' The retry count and node numbers appear only for the second protocol, so they are
            ' hidden here.
            Label1(19).Visible = False
            RetryNMBText.Visible = False
            Label1(21).Visible = False
            MyNodeText.Visible = False
            Label1(22).Visible = False
            MateNodeText.Visible = False
            ' Each row shows the value MixInteger builds from the high word (1) and low word (0)
            ' of its device pair, once in decimal and once in hex. The same four steps repeat for
            ' rows 0 to 4 with PLCdv1 to PLCdv5.
            EthTempD4 = MixInteger(PLCdv1(1), PLCdv1(0))
            PLCdvNoText(0).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(0).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(0).Items.Clear()
            PLCdvComb(0).Items.Add("内部リレー M")
            PLCdvComb(0).Items.Add("データレジスタ D")
            ' The device type comes from the high byte of word (1): &H90 picks the relay entry,
            ' and any other value picks the data register entry. After an OK reset the word is
            ' &HA800, which masks to &HA800, so the register entry is selected.
            If (PLCdv1(1) And &HFF00) = &H9000 Then
                PLCdvComb(0).Text = "内部リレー M"
                PLCdvComb(0).SelectedIndex = 0
            Else
                PLCdvComb(0).Text = "データレジスタ D"
                PLCdvComb(0).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv2(1), PLCdv2(0))
            PLCdvNoText(1).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(1).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(1).Items.Clear()
            PLCdvComb(1).Items.Add("内部リレー M")
            PLCdvComb(1).Items.Add("データレジスタ D")
            If (PLCdv2(1) And &HFF00) = &H9000 Then
                PLCdvComb(1).Text = "内部リレー M"
                PLCdvComb(1).SelectedIndex = 0
            Else
                PLCdvComb(1).Text = "データレジスタ D"
                PLCdvComb(1).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv3(1), PLCdv3(0))
            PLCdvNoText(2).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(2).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(2).Items.Clear()
            PLCdvComb(2).Items.Add("内部リレー M")
            PLCdvComb(2).Items.Add("データレジスタ D")
            If (PLCdv3(1) And &HFF00) = &H9000 Then
                PLCdvComb(2).Text = "内部リレー M"
                PLCdvComb(2).SelectedIndex = 0
            Else
                PLCdvComb(2).Text = "データレジスタ D"
                PLCdvComb(2).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv4(1), PLCdv4(0))
            PLCdvNoText(3).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(3).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(3).Items.Clear()
            PLCdvComb(3).Items.Add("内部リレー M")
            PLCdvComb(3).Items.Add("データレジスタ D")
            If (PLCdv4(1) And &HFF00) = &H9000 Then
                PLCdvComb(3).Text = "内部リレー M"
                PLCdvComb(3).SelectedIndex = 0
            Else
                PLCdvComb(3).Text = "データレジスタ D"
                PLCdvComb(3).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv5(1), PLCdv5(0))
            PLCdvNoText(4).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(4).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(4).Items.Clear()
            PLCdvComb(4).Items.Add("内部リレー M")
            PLCdvComb(4).Items.Add("データレジスタ D")
            If (PLCdv5(1) And &HFF00) = &H9000 Then
                PLCdvComb(4).Text = "内部リレー M"
                PLCdvComb(4).SelectedIndex = 0
            Else
                PLCdvComb(4).Text = "データレジスタ D"
                PLCdvComb(4).SelectedIndex = 1
            End If
        Else
            EthProtSel = 1
            ' The second protocol shows the retry count and the two node numbers.
            RetryNMBText.Text = (RetryNMBCo)
            ' The high byte is masked and shifted down by integer division. With NodeNMB = &H0A05,
            ' MyNodeText shows "A" and MateNodeText shows "5".
            MyNodeText.Text = Hex((NodeNMB And &HFF00) \ &H100)
            ' The S suffix makes &HFF a Short literal. The mask keeps only the low byte of
            ' NodeNMB.
            MateNodeText.Text = Hex(NodeNMB And &HFFS)
            EthPROComb.SelectedIndex = 1
            Label1(19).Visible = True
            RetryNMBText.Visible = True
            Label1(21).Visible = True
            MyNodeText.Visible = True
            Label1(22).Visible = True
            MateNodeText.Visible = True
            ' These rows use this protocol's own two device names, and the high byte &HB1 selects
            ' the relay entry. The reset value &H8200 masks to &H8200, so the data memory entry is
            ' selected.
            EthTempD4 = MixInteger(PLCdv1(1), PLCdv1(0))
            PLCdvNoText(0).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(0).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(0).Items.Clear()
            PLCdvComb(0).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(0).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            If (PLCdv1(1) And &HFF00) = &HB100 Then
                PLCdvComb(0).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                PLCdvComb(0).SelectedIndex = 0
            Else
                PLCdvComb(0).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                PLCdvComb(0).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv2(1), PLCdv2(0))
            PLCdvNoText(1).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(1).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(1).Items.Clear()
            PLCdvComb(1).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(1).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            If (PLCdv2(1) And &HFF00) = &HB100 Then
                PLCdvComb(1).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                PLCdvComb(1).SelectedIndex = 0
            Else
                PLCdvComb(1).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                PLCdvComb(1).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv3(1), PLCdv3(0))
            PLCdvNoText(2).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(2).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(2).Items.Clear()
            PLCdvComb(2).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(2).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            If (PLCdv3(1) And &HFF00) = &HB100 Then
                PLCdvComb(2).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                PLCdvComb(2).SelectedIndex = 0
            Else
                PLCdvComb(2).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                PLCdvComb(2).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv4(1), PLCdv4(0))
            PLCdvNoText(3).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(3).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(3).Items.Clear()
            PLCdvComb(3).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(3).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            If (PLCdv4(1) And &HFF00) = &HB100 Then
                PLCdvComb(3).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                PLCdvComb(3).SelectedIndex = 0
            Else
                PLCdvComb(3).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                PLCdvComb(3).SelectedIndex = 1
            End If

            EthTempD4 = MixInteger(PLCdv5(1), PLCdv5(0))
            PLCdvNoText(4).Text = EthTempD4   '...アドレス
            PLCdvNoHEXText(4).Text = Hex(EthTempD4)  '...アドレス１６進表記
            PLCdvComb(4).Items.Clear()
            PLCdvComb(4).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(4).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            If (PLCdv5(1) And &HFF00) = &HB100 Then
                PLCdvComb(4).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                PLCdvComb(4).SelectedIndex = 0
            Else
                PLCdvComb(4).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                PLCdvComb(4).SelectedIndex = 1
            End If
        End If
        ' Clearing the flag means the next change to the combo is treated as a user change and
        ' prompts again.
        SEQslFLG = 0
    End Sub
	
    Private Sub PLCDvsetBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLCDvsetBtn.Click
        Dim Index As Short = PLCDvsetBtn.GetIndex(eventSender)

        ' 設定 takes the input box as decimal (DecChgBtn reads it as hex), so the text is copied
        ' unchanged. If IsDigit rejects it, the decimal box keeps its old value.
        If IsDigit(PLCdvNoHEXText(Index).Text) = True Then

            PLCdvNoText(Index).Text = PLCdvNoHEXText(Index).Text
        End If
	End Sub
	
    Private Sub frmEtherPal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim EthTempD4 As Integer

        ' Raising the flag before EthPROComb is filled keeps the protocol handler from prompting
        ' when Load selects the stored protocol.
        SEQslFLG = 1

        TxINTVText.Text = EthTxItv
        Text3.Text = EthTmout
        IpAddText(0).Text = IpAddSbAr(0)
        IpAddText(1).Text = IpAddSbAr(1)
        IpAddText(2).Text = IpAddSbAr(2)
        IpAddText(3).Text = IpAddSbAr(3)
        SbNtMskText(0).Text = SbNtMskSbAr(0)
        SbNtMskText(1).Text = SbNtMskSbAr(1)
        SbNtMskText(2).Text = SbNtMskSbAr(2)
        SbNtMskText(3).Text = SbNtMskSbAr(3)
        IpAddTextPLC(0).Text = IpAddSbArPLC(0)
        IpAddTextPLC(1).Text = IpAddSbArPLC(1)
        IpAddTextPLC(2).Text = IpAddSbArPLC(2)
        IpAddTextPLC(3).Text = IpAddSbArPLC(3)
        Text1.Text = EthIPport
        Text2.Text = EthIPportPLC
        ' Index 5 of this combo array holds the flag PLCCOmArFl as its two entries: 0 selects "not
        ' used" and any other value selects "used".
        PLCCOmComb(5).Items.Clear()
        PLCCOmComb(5).Items.Add("使用しない")
        PLCCOmComb(5).Items.Add("使用する")
        If PLCCOmArFl = 0 Then
            PLCCOmComb(5).Text = "使用しない"
            PLCCOmComb(5).SelectedIndex = 0
        Else
            PLCCOmComb(5).Text = "使用する"
            PLCCOmComb(5).SelectedIndex = 1
        End If

        ' Only row 0 is written here. Because PLCdvComb(0) is cleared, its entries are added again
        ' when the protocol handler runs below.
        EthTempD4 = MixInteger(PLCdv1(1), PLCdv1(0))
        PLCdvNoText(0).Text = EthTempD4   '...アドレス
        PLCdvNoHEXText(0).Text = Hex(EthTempD4)  '...アドレス１６進表記
        PLCdvComb(0).Items.Clear()

        ' Clearing the items resets SelectedIndex to -1. Setting it to 0 or 1 afterwards is
        ' therefore a real change, which raises SelectedIndexChanged with SEQslFLG at 1. That
        ' fills all five rows and clears the flag.
        EthPROComb.Items.Clear()
        EthPROComb.Items.Add("三菱ｼｰｹﾝｻ MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ")
        EthPROComb.Items.Add("ｵﾑﾛﾝPLC FINS UDP")
        If EthProtSel = 0 Then
            EthPROComb.SelectedIndex = 0
            ' The unit label is set again after the handler runs; on this path the handler does
            ' not set the label itself.
            Label5.Text = "タイムアウト 　　　  × 250ms"
        Else
            EthPROComb.SelectedIndex = 1
            Label5.Text = "タイムアウト 　　　  × 10ms"
        End If

    End Sub
End Class
