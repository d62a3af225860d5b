''' <summary>
''' Each test drives the main window Mon on the one UI thread through OnUi and links it to UnitSim's
''' word tables with LinkUnit where a unit is needed. It then runs Pump until the expected effect
''' appears. Values put into UnitSim.Words before the link are what the unit reports, and program
''' variables set after the link are what the tool sends. Sent picks the frames the tool wrote by
''' their head, so resends, timeouts and later requests can be counted. WithDialogs closes the modal
''' windows an action opens and returns their texts for the asserts.
''' </summary>
Public Class LinkTest
    <Fact>
    Public Sub ConnectShowsUnitInfoAndReadsTheUnitsSettings()
        OnUi(Sub()
                 UnitSim.Words("00")(0) = 5
                 ' The soft version is expected as the word divided by 100 with two decimals: 123
                 ' shows as "1.23", and 250 in the checksum test shows as "2.50".
                 UnitSim.Words("00")(1) = 123
                 UnitSim.Words("03")(160) = 1          ' TolmodVr
                 UnitSim.Words("03")(161) = 31         ' EndADDVr
                 ' Each byte holds one station, low byte first: 07 shows in SType(0) and 06 in
                 ' SType(1).
                 UnitSim.Words("03")(164) = &H607      ' SlbStDtVr(0): 8R and 8S
                 UnitSim.Words("04")(37) = &H1234      ' ToLnDmAr(0, 0)
                 ' Row 128 sits in table 05 at the same word 37 that row 0 uses in table 04, so
                 ' rows from 128 on are read from the next table.
                 UnitSim.Words("05")(37) = &H2345      ' ToLnDmAr(128, 0)
                 ' The low byte comes first: &HA8C0 gives 192.168, and EthIPadd(1), left at 0,
                 ' gives 0.0.
                 UnitSim.Words("06")(59) = &HA8C0      ' EthIPadd(0)
                 LinkUnit()
                 Assert.Contains("接続中", Mon.Label_CommStatus.Text)
                 Assert.True(Pump(Function() Mon.lblSoftVer.Text = "1.23"))
                 Assert.Equal("5", Mon.LblTolType.Text)

                 Dim Seen As String = WithDialogs(Sub()
                                                         Mon.TolPalRdBtn.PerformClick()
                                                         ' The transfer is over once TolComCfl is back to 0.
                                                         ' The completion message must open inside
                                                         ' WithDialogs to be captured.
                                                         Pump(Function() TolComCfl = 0)
                                                     End Sub)
                 Assert.Contains("多重からの設定読み出しが完了しました", Seen)
                 Assert.Equal(1, TolmodVr)
                 Assert.Equal(31, EndADDVr)
                 Assert.Equal(&H607, SlbStDtVr(0))
                 Assert.Equal(&H1234, ToLnDmAr(0, 0))
                 Assert.Equal(&H2345, ToLnDmAr(128, 0))
                 Assert.Equal("192.168.0.0", Mon.LblIPaddTol.Text)
                 Assert.Equal("8R", Mon.SType(0).Text)
                 Assert.Equal("8S", Mon.SType(1).Text)
                 Assert.Equal("マスタ機能 有", Mon.lblMode.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub WriteSendsTheSettingsAndClearsTheMark()
        OnUi(Sub()
                 LinkUnit()
                 TolmodVr = 1
                 EndADDVr = 31
                 ' Each ToLnDmAr row takes two words from word 37, so (1, 1) lands at 37 + 1 × 2 +
                 ' 1 = 40, the 37 + 3 checked below.
                 ToLnDmAr(1, 1) = &HBEEF
                 EthIPport = 5000
                 ' Command1 is marked red (OLE &HFF) beforehand, so the test can see a finished
                 ' write turn it back to grey &HC0C0C0.
                 Mon.Command1.BackColor = ColorTranslator.FromOle(&HFF)
                 Dim Seen As String = WithDialogs(Sub()
                                                         Mon.Command1.PerformClick()
                                                         Pump(Function() TolComCfl = 0)
                                                     End Sub)
                 Assert.Contains("多重への設定転送が完了しました", Seen)
                 Assert.Equal(1, UnitSim.Words("03")(160))
                 Assert.Equal(31, UnitSim.Words("03")(161))
                 Assert.Equal(&HBEEF, UnitSim.Words("04")(37 + 3))
                 Assert.Equal(5000, UnitSim.Words("06")(42 + 21))
                 Assert.Equal(&HC0C0C0, ColorTranslator.ToOle(Mon.Command1.BackColor))
             End Sub)
    End Sub

    <Fact>
    Public Sub ReplyWithABadChecksumIsAskedForAgain()
        OnUi(Sub()
                 UnitSim.Words("00")(1) = 250
                 Dim Spoilt As Boolean = False
                 ' Only the first reply is altered: its last character is flipped between 0 and 1,
                 ' which spoils the checksum.
                 UnitAnswer = Function(Frame)
                                  Dim Reply As String = UnitSim.Answer(Frame)
                                  If Spoilt Then Return Reply
                                  Spoilt = True
                                  Return Reply.Substring(0, Reply.Length - 1) & If(Reply.EndsWith("0"), "1", "0")
                              End Function
                 LinkUnit()
                 Assert.True(Pump(Function() Mon.lblSoftVer.Text = "2.50"))
                 ' Two R000000 frames are expected: the one that got the spoilt reply, and one
                 ' resend that got a good reply.
                 Assert.Equal(2, Sent("R000000").Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub TenTimeoutsRaiseTheAlarm()
        OnUi(Sub()
                 ' Returning Nothing leaves every frame unanswered, so only the receive timeout
                 ' ends each wait.
                 UnitAnswer = Function(Frame) Nothing
                 LinkUnit()
                 ' Up to 20 seconds are allowed, because ten timeouts at the 1000 ms interval set
                 ' in StartProgram take about ten.
                 Dim Seen As String = WithDialogs(Sub() Pump(Function() TolUaRXErFl = 1, 20))
                 Assert.Contains("frmAlmDisp", Seen)
                 ' The same request is sent ten times (the first try and nine more) before
                 ' TolUaRXErFl is set.
                 Assert.Equal(10, Sent("R000000").Count)
                 Assert.Contains("異常発生", Mon.EmDspBtn.Text)
                 Assert.Equal(255, ColorTranslator.ToOle(Mon.EmDspBtn.BackColor))
             End Sub)
    End Sub

    <Fact>
    Public Sub RetryWaitsForTheClosedPortAndThenSendsItsOwnRequest()
        OnUi(Sub()
                 LinkUnit()
                 ' UaTXrq(0) starts at the 16 set in StartProgram. The test waits for it to read 0
                 ' before it closes the port.
                 Assert.True(Pump(Function() UaTXrq(0) = 0))
                 Mon.Com1.PortOpen = False
                 OFLUaTX(15)
                 ' The port is closed, so request 15 cannot go out. The disconnected message is
                 ' expected while TolUaRXTmCo counts up to 2.
                 Dim Seen As String = WithDialogs(Sub() Pump(Function() TolUaRXTmCo >= 2))
                 Assert.Contains("通信が切断されています", Seen)
                 Mon.ComConn()
                 Assert.True(Pump(Function() UaTXrq(0) = 0))
                 ' After ComConn reopens the port, the pending request is sent without another
                 ' OFLUaTX call.
                 Assert.NotEmpty(Sent("R029C"))
             End Sub)
    End Sub

    <Fact>
    Public Sub WithoutThePortTheStatusShowsNotConnected()
        OnUi(Sub()
                 ' No COM9 link is made, so ComConn finds no port to open.
                 ComPortNum = 9
                 Mon.ComConn()
                 Assert.Equal("未接続", Mon.Label_CommStatus.Text)
                 Assert.True(Mon.TolConeBtn.Visible)
                 Assert.True(ReachesByClick(Mon.TolConeBtn))
                 Assert.Equal(0, UaTRXFlg)
                 ' Pump gives False after one second: UaTXrq(0) stays at 16, because nothing can
                 ' be sent without a port.
                 Assert.False(Pump(Function() UaTXrq(0) <> 16, 1))
             End Sub)
    End Sub

    <Fact>
    Public Sub AlarmButtonOpensTheAlarmWindow()
        OnUi(Sub()
                 Dim Seen As String = WithDialogs(Sub() Mon.EmDspBtn.PerformClick())
                 Assert.Contains("frmAlmDisp", Seen)
                 ' TolAbnrmDspFl is expected to be 0 once WithDialogs has closed frmAlmDisp.
                 Assert.Equal(0, TolAbnrmDspFl)
             End Sub)
    End Sub
End Class
