''' <summary>
''' Walks through offline mode from start to end. Settings read from a unit with TolmodVr 2 leave
''' OflMode at 1, and ToLPalBtn then switches it to 2 and back to 0. While OflMode is 2, the window
''' can be edited and the tool writes the edited data, the station states and the alarm bits into
''' UnitSim's tables. The steps depend on the mode the step before them left, so their order
''' matters.
''' </summary>
Public Class OfflineTest
    <Fact>
    Public Sub OfflineModeSendsEditedDataStatusAndAlarms()
        OnUi(Sub()
                 UnitSim.Words("03")(160) = 2          ' TolmodVr: offline
                 UnitSim.Words("03")(164) = 1          ' station 0: monitor station
                 LinkUnit()
                 Pump(Function() UaTXrq(0) = 0)
                 WithDialogs(Sub()
                                 Mon.TolPalRdBtn.PerformClick()
                                 Pump(Function() TolComCfl = 0)
                             End Sub)
                 Assert.Equal(1, OflMode)

                 Mon.ToLPalBtn.PerformClick()
                 Assert.Equal(2, OflMode)
                 Assert.Equal("ｵﾌﾗｲﾝ停止", Mon.ToLPalBtn.Text)
                 Assert.Equal(&HFFFFC0, ColorTranslator.ToOle(Mon.BackColor))
                 Assert.False(Mon.TextBox_LoByteArray(0).ReadOnly)
                 Assert.True(Pump(Function() Sent("R02960").Count > 0 And UaTXrq(0) = 0))

                 Mon.TextBox_LoByteArray(0).Text = "34"
                 ' "ZZ" is not hex, so Button_Mon opens the AlphErr message. Only the valid byte
                 ' reaches word 150, and word 151 stays 0.
                 Mon.TextBox_LoByteArray(1).Text = "ZZ"
                 Dim Seen As String = WithDialogs(Sub() Mon.Button_Mon.PerformClick())
                 Assert.Equal("16進数値を入力して下さい", Alph.Label1.Text)
                 Assert.Equal(&H34, ToLDtRxBf(0))
                 Assert.True(Pump(Function() UaTXrq(0) = 0 And UnitSim.Words("00")(150) = &H34))
                 Assert.Equal(0, UnitSim.Words("00")(151))

                 Mon.UnSTOfChk(0).CheckState = CheckState.Checked
                 Mon.TolPalRdBtn.PerformClick()
                 ' After UnSTOfChk(0) is checked and the settings are read again, the low three
                 ' bits of unit word 4 should equal 1.
                 Assert.True(Pump(Function() (UnitSim.Words("00")(4) And 7) = 1))

                 WithDialogs(Sub() Mon.EmDspBtn.PerformClick(),
                             Sub(Dialog)
                                 Dim Alarms As frmAlmDisp = CType(Dialog, frmAlmDisp)
                                 Alarms.Check1(2).CheckState = CheckState.Checked
                                 Alarms.Command1.PerformClick()
                             End Sub)
                 ' Check1(2) stands for bit 2, so the alarm word becomes 4.
                 Assert.True(Pump(Function() UnitSim.Words("02")(150) = 4))

                 Mon.ToLPalBtn.PerformClick()
                 Assert.Equal(0, OflMode)
                 Assert.Equal("多重設定", Mon.ToLPalBtn.Text)
                 Assert.Equal(&HC0C0C0, ColorTranslator.ToOle(Mon.BackColor))
             End Sub)
    End Sub
End Class
