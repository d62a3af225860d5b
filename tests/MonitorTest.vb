''' <summary>
''' Tests the live monitor view. After LinkUnit, Button_Mon starts and stops the polling, DspTpComb
''' chooses which table is shown, and VScroll1 turns the page of 32 rows. Each word appears as a
''' high and a low hex box and as sixteen LEDs. Lit tells that an LED is on when its colour differs
''' from the grey it has when off.
''' </summary>
Public Class MonitorTest
    Private Shared Function Lit(ByVal Led As Integer) As Boolean
        Return Mon.PictureBox_IOLEDArray(Led).BackColor <> Color.FromArgb(192, 192, 192)
    End Function

    <Fact>
    Public Sub MonitoringShowsEachViewAsLedsAndBytes()
        OnUi(Sub()
                 UnitSim.Words("00")(150) = &H1A05     ' ToLDtRxBf(0)
                 UnitSim.Words("01")(150) = &HF0       ' ToLLtRxBf(0)
                 UnitSim.Words("00")(22) = &H203       ' SlbStatus(0)
                 UnitSim.Words("00")(6) = &H8001       ' ToLnDFlg(0)
                 UnitSim.Words("00")(4) = &H11         ' UnitStatus
                 LinkUnit()
                 Pump(Function() UaTXrq(0) = 0)
                 Mon.Button_Mon.PerformClick()
                 Assert.Equal("モニタ停止", Mon.Button_Mon.Text)
                 Assert.False(Mon.Command1.Visible)

                 Assert.True(Pump(Function() Mon.TextBox_HiByteArray(0).Text = "1A"))
                 Assert.Equal("05", Mon.TextBox_LoByteArray(0).Text)
                 ' LED n shows bit n, lowest first. &H05 lights LEDs 0 and 2, &H1A (bits 1, 3 and
                 ' 4) lights LEDs 9, 11 and 12, and LED 16 stays off because word 1 is 0.
                 Assert.Equal("1010000001011000|0", String.Concat(Enumerable.Range(0, 16).Select(Function(Led) If(Lit(Led), "1", "0"))) & "|" & If(Lit(16), "1", "0"))
                 ' UnitStatus &H11 is expected to put both of these status texts into UnitSTTx.
                 Assert.True(Pump(Function() Mon.UnitSTTx.Text.Contains("多重通信運転")))
                 Assert.Contains("ボードレディ", Mon.UnitSTTx.Text)

                 Mon.DspTpComb.SelectedIndex = 1
                 Assert.True(Pump(Function() Mon.TextBox_LoByteArray(0).Text = "F0"))
                 ' &HF0 sets bits 4 to 7, so LED 4 is lit and LED 0 is not.
                 Assert.True(Lit(4) And Not Lit(0))

                 Mon.DspTpComb.SelectedIndex = 2
                 ' In this view each box holds one byte of SlbStatus(0) = &H203: 03 shows as "3"
                 ' and 02 as "2", with no leading zero.
                 Assert.True(Pump(Function() Mon.TextBox_LoByteArray(0).Text = "3" And Mon.TextBox_LoByteArray(1).Text = "2"))
                 Assert.Equal("エラー", Mon.lblInTitle.Text)

                 Mon.DspTpComb.SelectedIndex = 3
                 Assert.True(Pump(Function() Mon.TextBox_HiByteArray(0).Text = "80" And Mon.TextBox_LoByteArray(0).Text = "01"))
                 ' This view labels its rows differently: row 1 reads "17～".
                 Assert.Equal("17～", Mon.lblUID(1).Text)
                 Assert.Equal("監視条件成立フラグ", Mon.lblInTitle.Text)

                 Mon.Button_Mon.PerformClick()
                 Assert.Equal("モニタ開始", Mon.Button_Mon.Text)
                 Assert.True(Mon.Command1.Visible)
                 Pump(Function() UaTXrq(0) = 0)
                 Dim Polls As Integer = Sent("R00960").Count
                 Pump(Function() False, 1)
                 ' After stopping, one more second of Pump must not add any R00960 polls.
                 Assert.Equal(Polls, Sent("R00960").Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub ScrollBarTurnsThePage()
        OnUi(Sub()
                 UnitSim.Words("00")(150 + 32) = &H77
                 LinkUnit()
                 Pump(Function() UaTXrq(0) = 0)
                 Mon.Button_Mon.PerformClick()
                 UserScroll(Mon.VScroll1, 32)
                 ' Scroll value 32 is page 1 of 32 rows, so row 0 is labelled 32 and shows word
                 ' 150 + 32.
                 Assert.Equal(1, ToLnDSPno)
                 Assert.Equal("32", Mon.lblUID(0).Text)
                 Assert.True(Pump(Function() Mon.TextBox_LoByteArray(0).Text = "77"))
                 UserScroll(Mon.VScroll1, 96)
                 ' At 96 the page starts at entry 96, so its last row is 96 + 31 = 127.
                 Assert.Equal("127", Mon.lblUID(31).Text)
             End Sub)
    End Sub
End Class
