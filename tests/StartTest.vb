''' <summary>
''' Checks the state StartProgram leaves: the main window built from the shipped settings files,
''' with its LED and byte-box arrays filled. It also checks the message for a missing settings file
''' and that GoodbyKiss is set when the window closes.
''' </summary>
Public Class StartTest
    <Fact>
    Public Sub MainWindowComesUpOnTheShippedSettings()
        OnUi(Sub()
                 Assert.True(Mon.Visible)
                 Assert.Equal("TOLINE-M サポートツール", Mon.Text)
                 Assert.Equal(1, ComPortNum)
                 ' There are 512 LEDs but only 32 box pairs, because each box pair is one 16-bit
                 ' word and 32 × 16 = 512.
                 Assert.Equal(512, Mon.PictureBox_IOLEDArray.Count(Function(Led) Led IsNot Nothing))
                 Assert.Equal(32, Mon.TextBox_HiByteArray.Count(Function(Box) Box IsNot Nothing))
                 Assert.Equal(32, Mon.TextBox_LoByteArray.Count(Function(Box) Box IsNot Nothing))
                 Assert.Equal(4, Mon.DspTpComb.Items.Count)
                 Assert.Equal("マスタ機能 無", Mon.lblMode.Text)
                 Assert.True(ReachesByClick(Mon.SlbPaBtn))
             End Sub)
    End Sub

    <Fact>
    Public Sub MissingSettingsFileShowsAlphErr()
        OnUi(Sub()
                 Dim Seen As String = WithDialogs(Sub() LoadPref(ProgramDir & "\NoSuchFile.csv"))
                 Assert.Contains("指定ファイルがありません", Seen)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowEndsMainsLoop()
        OnUi(Sub()
                 GoodbyKiss = False
                 Mon.Close()
                 Assert.True(GoodbyKiss)
             End Sub)
    End Sub
End Class
