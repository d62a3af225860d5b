Imports System.IO

Public Class SettingsTest
    ''' <summary>
    ''' 255 is pure red in OLE colour order. The tests expect Command1 and Btn_FileWrite to show it
    ''' while changes have not yet been sent or saved.
    ''' </summary>
    Private Shared Function IsRed(ByVal Target As Button) As Boolean
        Return ColorTranslator.ToOle(Target.BackColor) = 255
    End Function

    <Fact>
    Public Sub StationRowOpensItsSlaveSettings()
        OnUi(Sub()
                 ' SlbPaBtn opens frmSlbPal by itself, with no station row chosen.
                 Assert.Contains("frmSlbPal", WithDialogs(Sub() Mon.SlbPaBtn.PerformClick()))
                 Dim Channel As String = ""
                 ' Each SlbStDtVr word holds two channels, one per byte, so channel 3 is the high
                 ' byte of word 1.
                 SlbStDtVr(1) = &H2400     ' channel 3: 4S4R(A) holding its send data
                 WithDialogs(Sub() UserClick(Mon.SType(3)),
                             Sub(Dialog)
                                 Dim Slave As frmSlbPal = CType(Dialog, frmSlbPal)
                                 Channel = Slave.ChText.Text
                                 ' Model index 6 is expected to store 07 in the channel's byte,
                                 ' the value that shows as 8R.
                                 Slave.Cmbbox_model.SelectedIndex = 6
                                 Slave.HnENTBt.PerformClick()
                             End Sub)
                 Assert.Equal("3", Channel)
                 ' Only the high byte changes: 24 becomes 07, and channel 2's low byte 00 is kept,
                 ' which gives &H700.
                 Assert.Equal(&H700, SlbStDtVr(1))
                 Assert.Equal("8R", Mon.SType(3).Text)
                 Assert.True(IsRed(Mon.Command1))
             End Sub)
    End Sub

    <Fact>
    Public Sub PlcSettingIsSavedAndReadBackFromTheFile()
        OnUi(Sub()
                 Dim Closing As Boolean = False, Closed As Boolean = False
                 WithDialogs(Sub() Mon.EthSecPBtn.PerformClick(),
                             Sub(Dialog)
                                 Dim Ether As frmEtherPal = CType(Dialog, frmEtherPal)
                                 ' FormClosing is watched to prove that HnENTBt closes frmEtherPal
                                 ' itself, before WithDialogs would close it.
                                 AddHandler Ether.FormClosing, Sub() Closing = True
                                 Ether.Text2.Text = "6000"
                                 Ether.Text3.Text = "4"
                                 Ether.IpAddText(0).Text = "192"
                                 Ether.IpAddText(1).Text = "168"
                                 Ether.IpAddText(2).Text = "1"
                                 Ether.IpAddText(3).Text = "10"
                                 ' The device number entered in row 1 of the dialog is expected
                                 ' back in PLCdv2(0).
                                 Ether.PLCdvNoHEXText(1).Text = "1500"
                                 Ether.PLCDvsetBtn(1).PerformClick()
                                 Ether.HnENTBt.PerformClick()
                                 Closed = Closing
                             End Sub)
                 Assert.True(Closed)
                 Assert.Equal("192.168.1.10", Mon.LblIPaddTol.Text)
                 Assert.Equal(6000, EthIPportPLC)
                 Assert.Equal(1500, PLCdv2(0))
                 ' Entering these settings marks Btn_FileWrite red until they are saved.
                 Assert.True(IsRed(Mon.Btn_FileWrite))

                 ' The file is saved to the temp folder, so the shipped settings file next to the
                 ' program stays as it is.
                 Dim Saved As String = Path.Combine(Path.GetTempPath(), "ELTELIX-saved.csv")
                 Mon.FileText.Text = Saved
                 Mon.Btn_FileWrite.PerformClick()
                 Assert.False(IsRed(Mon.Btn_FileWrite))
                 Assert.Equal(0, ToLnPalChgFl)

                 ' The values are cleared, so the read below can only get them back from the saved
                 ' file.
                 EthIPadd(0) = 0 : EthIPportPLC = 0 : PLCdv2(0) = 0
                 ' FileRBtn first asks whether the current values may be discarded, and PressOK
                 ' confirms so that the read goes ahead.
                 Dim Seen As String = WithDialogs(Sub() Mon.FileRBtn.PerformClick(), AddressOf PressOK)
                 Assert.Contains("破棄", Seen)
                 Assert.Equal(6000, EthIPportPLC)
                 Assert.Equal(1500, PLCdv2(0))
                 Assert.Equal("192.168.1.10", Mon.LblIPaddTol.Text)

                 ' These are set first, and then the dialog is entered with no edits, to check
                 ' that HnENTBt keeps NodeNMB as it was.
                 EthProtSel = 1 : EthTmout = 100 : NodeNMB = &HB80
                 WithDialogs(Sub() Mon.EthSecPBtn.PerformClick(), Sub(Dialog) CType(Dialog, frmEtherPal).HnENTBt.PerformClick())
                 Assert.Equal(&HB80, NodeNMB)
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelDropsTheUnsentChangesForTheUnitsOwn()
        OnUi(Sub()
                 ' The unit holds 7 while the tool's copy is changed to 99, so a cancel must read
                 ' the unit's value back.
                 UnitSim.Words("03")(161) = 7
                 LinkUnit()
                 EndADDVr = 99
                 Mon.Command1.BackColor = ColorTranslator.FromOle(&HFF)
                 Mon.Btn_FileWrite.BackColor = ColorTranslator.FromOle(&HFF)
                 ' Both red marks and a visible cancel button are set by hand, as unsent changes
                 ' would leave them.
                 Mon.TolFlcansBtn.Visible = True
                 Assert.Contains("破棄", WithDialogs(Sub() Mon.TolFlcansBtn.PerformClick(), AddressOf PressOK))
                 Assert.True(Pump(Function() EndADDVr = 7))
                 ' The cancel is expected to clear both red marks and to hide TolFlcansBtn again.
                 Assert.False(IsRed(Mon.Command1) Or IsRed(Mon.Btn_FileWrite) Or Mon.TolFlcansBtn.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub FileButtonOpensTheFileChooser()
        OnUi(Sub()
                 Assert.Contains("ファイル指定", WithDialogs(Sub() Mon.FileOpnBtn.PerformClick()))
             End Sub)
    End Sub

    <Fact>
    Public Sub SavingRefusesTheInitialFileAndReadOnlyFiles()
        OnUi(Sub()
                 ' This InitialFile.csv in the temp folder is writable, so SavePref refuses it by
                 ' its name alone.
                 Dim Initial As String = Path.Combine(Path.GetTempPath(), "InitialFile.csv")
                 File.WriteAllText(Initial, "")
                 Assert.Contains("読取専用", WithDialogs(Sub() Assert.Equal("", SavePref(Initial))))
                 Dim Locked As String = Path.Combine(Path.GetTempPath(), "ELTELIX-locked.csv")
                 File.WriteAllText(Locked, "")
                 ' Finally clears the read-only attribute, because File.WriteAllText throws on a
                 ' read-only file and a later run writes this file again.
                 File.SetAttributes(Locked, FileAttributes.ReadOnly)
                 Try
                     Assert.Contains("読取専用", WithDialogs(Sub() Assert.Equal("", SavePref(Locked))))
                 Finally
                     File.SetAttributes(Locked, FileAttributes.Normal)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ReadingRefusesAFileOfAnotherType()
        OnUi(Sub()
                 Dim Other As String = Path.Combine(Path.GetTempPath(), "ELTELIX-other.csv")
                 ' The header's third field names another type. The row after it would set
                 ' TolmodVr to 2 if it were read.
                 File.WriteAllText(Other, """2021 1.1.0.0"",""x"",""Other file""" & vbCrLf & "2,""TolmodVr"","""",0" & vbCrLf)
                 Assert.Contains("異なる型式", WithDialogs(Sub() Assert.Equal("", LoadPref(Other))))
                 ' TolmodVr stays 0, so no row is applied once the header is refused.
                 Assert.Equal(0, TolmodVr)
             End Sub)
    End Sub

    <Fact>
    Public Sub ToolSettingsSaveTheComPort()
        OnUi(Sub()
                 Dim ComIni As String = ProgramDir & "/COMINI.csv"
                 ' The shipped COMINI.csv is kept and written back in Finally, because saving the
                 ' tool settings rewrites it and later tests load it.
                 Dim Shipped As String = File.ReadAllText(ComIni)
                 Try
                     Dim Listed As String = ""
                     WithDialogs(Sub() Mon.cmdToolPref.PerformClick(),
                                 Sub(Dialog)
                                     For Each Child As Control In Dialog.Controls
                                         ' Every text box in the tool settings dialog gets 2, so
                                         ' the COM port number becomes 2.
                                         If TypeOf Child Is TextBox Then Child.Text = "2"
                                     Next
                                     Listed = DlgPtext
                                     PressOK(Dialog)
                                 End Sub)
                     Assert.Equal(2, ComPortNum)
                     Assert.Contains("2,""ComPortNum""", File.ReadAllText(ComIni))
                     ' No COM2 link exists, so after saving the status reads not connected.
                     Assert.Equal("未接続", Mon.Label_CommStatus.Text)
                 Finally
                     File.WriteAllText(ComIni, Shipped)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub MultiplexSettingsShowAndGoToTheUnit()
        OnUi(Sub()
                 Dim Enter = Sub(Last As String)
                                 WithDialogs(Sub() Mon.ToLPalBtn.PerformClick(),
                                             Sub(Dialog)
                                                 ' Other windows, such as the AlphErr message a bad
                                                 ' entry opens, are skipped here, and WithDialogs
                                                 ' still closes them.
                                                 If Not TypeOf Dialog Is frmTolPal Then Exit Sub
                                                 Dim Multiplex As frmTolPal = CType(Dialog, frmTolPal)
                                                 Multiplex.Cmbbox_mode.SelectedIndex = 1
                                                 Multiplex.EndADDText.Text = Last
                                                 Multiplex.LineEstText.Text = "1000"
                                                 Multiplex.HnENTBt.PerformClick()
                                             End Sub)
                             End Sub
                 Enter("1a")
                 ' "1a" is not a decimal number, so AlphErr shows the decimal-entry message and
                 ' nothing is stored.
                 Assert.Equal("10進数値を入力して下さい", Alph.Label1.Text)
                 Enter("300")
                 ' "300" is refused as well, and EndADDVr is still 0.
                 Assert.Equal(0, EndADDVr)
                 Enter("12")
                 Assert.Equal(12, EndADDVr)
                 ' Mode index 1 is stored as TolmodVr 1, and the main window shows it as master
                 ' function on.
                 Assert.Equal(1, TolmodVr)
                 Assert.Equal(1000, LineEstVr)
                 Assert.Equal("マスタ機能 有", Mon.lblMode.Text)
                 Assert.True(IsRed(Mon.Command1))

                 ' The link is made only now, so the entered values reach the unit through
                 ' Command1's transfer.
                 LinkUnit()
                 WithDialogs(Sub()
                                 Mon.Command1.PerformClick()
                                 Pump(Function() TolComCfl = 0)
                             End Sub)
                 Assert.Equal(12, UnitSim.Words("03")(161))
                 ' LineEstVr is written at word 160 + 132 of table 03, in the same table as
                 ' TolmodVr at 160 and EndADDVr at 161.
                 Assert.Equal(1000, UnitSim.Words("03")(160 + 132))
             End Sub)
    End Sub

    <Fact>
    Public Sub MonitoringConditionsAreEnteredAndCounted()
        OnUi(Sub()
                 Dim Enter = Sub(Word0 As String)
                                 WithDialogs(Sub() Mon.ToLnDmonPal.PerformClick(),
                                             Sub(Dialog)
                                                 If Not TypeOf Dialog Is frmDmonPal Then Exit Sub
                                                 Dim Conditions As frmDmonPal = CType(Dialog, frmDmonPal)
                                                 ' The dialog's scroll bar selects condition row 2
                                                 ' for the two word boxes.
                                                 UserScroll(Conditions.VScroll1, 2)
                                                 Conditions.Word0Text.Text = Word0
                                                 Conditions.Word1Text.Text = "0456"
                                                 Conditions.HnENTBt.PerformClick()
                                             End Sub)
                             End Sub
                 Enter("XYZ")
                 Assert.Equal("16進数値を入力して下さい", Alph.Label1.Text)
                 ' One bad word keeps both words of row 2 from being stored.
                 Assert.Equal(0, ToLnDmAr(2, 1))
                 Enter("0123")
                 Assert.Equal(&H123, ToLnDmAr(2, 0))
                 Assert.Equal(&H456, ToLnDmAr(2, 1))
                 ' PrDtCo is expected to be 1, since row 2 is the only condition entered.
                 Assert.Equal(1, PrDtCo)
                 Assert.True(IsRed(Mon.Command1))
             End Sub)
    End Sub
End Class
