' Test helpers: the program's own start steps on one UI thread, a pty pair whose far end the unit
' stand-in answers (or a test's own answer), Main's pump, and dialogs closed by the test.
Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestUnit

    Public ReadOnly ProgramDir As String = Path.GetDirectoryName(GetType(ELTELIX.mdlMain).Assembly.Location)
    ''' <summary>Answers a frame from the tool; Nothing means no answer. Default: the unit stand-in.</summary>
    Public UnitAnswer As Func(Of String, String)
    Public ReadOnly Frames As New List(Of String)
    Private UiThread As Thread

    ''' <summary>The program's main window, as its modules reach it.</summary>
    Friend ReadOnly Property Mon As frmMon
        Get
            Return DefaultForms.frmMon
        End Get
    End Property

    Friend ReadOnly Property Alph As AlphErr
        Get
            Return DefaultForms.AlphErr
        End Get
    End Property

    ''' <summary>The program's My.Forms, which holds the default form instances its code uses.</summary>
    Private ReadOnly Property DefaultForms As Object
        Get
            Return GetType(frmMon).Assembly.GetType("ELTELIX.My.MyProject").GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        End Get
    End Property
    Private ReadOnly Jobs As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Socat As Process

    ''' <summary>Runs a test body on the one UI thread, after Main's start steps.</summary>
    Public Sub OnUi(ByVal Body As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each Job As Action In Jobs.GetConsumingEnumerable()
                                          Job()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
            AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf DisposeForms
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Jobs.Add(Sub()
                     Try
                         StartProgram()
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' Disposes the program's forms on the UI thread before the test domain goes, so that no
    ''' finalizer disposes them after their fonts.
    ''' </summary>
    Private Sub DisposeForms(ByVal Sender As Object, ByVal e As EventArgs)
        Dim Done As New ManualResetEventSlim
        Jobs.Add(Sub()
                     For Each Slot As Reflection.PropertyInfo In DefaultForms.GetType().GetProperties()
                         If GetType(Form).IsAssignableFrom(Slot.PropertyType) Then Slot.SetValue(DefaultForms, Nothing)
                     Next
                     Done.Set()
                 End Sub)
        Done.Wait(5000)
        If Socat IsNot Nothing Then Socat.Kill()
    End Sub

    ''' <summary>Main's steps up to its loop: a fresh main window on the shipped settings files.</summary>
    Private Sub StartProgram()
        UnitAnswer = AddressOf UnitSim.Answer
        SyncLock Frames
            Frames.Clear()
        End SyncLock
        UnitSim.Memory.Clear()
        Mon.CloseComPort()
        DefaultForms.frmMon = Nothing
        ' The program's modules start as in a new process, then take Main's first values.
        For Each Holder As Type In {GetType(mdlMain), GetType(mdlCom)}
            For Each Field As Reflection.FieldInfo In Holder.GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                If Field.IsLiteral Or Field.IsInitOnly Then Continue For
                If Field.FieldType.IsArray Then
                    Array.Clear(CType(Field.GetValue(Nothing), Array), 0, CType(Field.GetValue(Nothing), Array).Length)
                Else
                    Field.SetValue(Nothing, If(Field.FieldType.IsValueType, Activator.CreateInstance(Field.FieldType), Nothing))
                End If
            Next
        Next
        UaTXrq(0) = 16
        ComPortNum = 1
        TolType = 1
        TolSoftVer = 100
        Mon.tmrRedrawMon.Enabled = True
        Mon.tmrRcvTimeout.Interval = 1000
        UaTXAddDtcTB = New Object() {"", "03A000850001", "042501000002", "052501050002", "062A001A0003", "000400920000", "009601000000", "019601000000", "029600010000", "000400010000", "000600100000", "001600800000", "000000000000", "000000000000", "000000000000", "029C01000C", "00000004F1", "00040092FC", "00960100FD", "01960100FE", "0296000604", "03A000850E", "04250100F9", "05250105FF", "062A001A18"}
        LoadPref(ProgramDir & PrefFile)
        LoadCom(ProgramDir & ComFile)
        Mon.Show()
        Mon.FileText.Text = ProgramDir & PrefFile
        PrDtCoCHK()
    End Sub

    ''' <summary>
    ''' Links COM1 in the program's folder to a new tty pair whose far end answers like the unit,
    ''' so that no reply of an earlier test is left in it.
    ''' </summary>
    Public Sub LinkUnit()
        If Socat IsNot Nothing Then
            Socat.Kill()
            Socat.WaitForExit()
        End If
        Dim UnitEnd As String = Path.Combine(Path.GetTempPath(), "ELTELIX-UNIT-" & Process.GetCurrentProcess().Id)
        File.Delete(UnitEnd)
        File.Delete(ProgramDir & "/COM1")
        Socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & ProgramDir & "/COM1 pty,raw,echo=0,link=" & UnitEnd) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim Waited As Integer = 0
        Do Until File.Exists(UnitEnd) And File.Exists(ProgramDir & "/COM1") Or Waited > 100
            Thread.Sleep(50) : Waited += 1
        Loop
        Dim Reader As New Thread(AddressOf AnswerFrames)
        Reader.IsBackground = True
        Reader.Start(New FileStream(UnitEnd, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1))
        Mon.ComConn()
    End Sub

    Private Sub AnswerFrames(ByVal Stream As Object)
        Dim Line As FileStream = CType(Stream, FileStream)
        Dim Pending As String = ""
        Dim Buffer(4095) As Byte
        Do
            Dim Count As Integer
            Try
                Count = Line.Read(Buffer, 0, Buffer.Length)
            Catch ex As IOException
                Exit Sub
            End Try
            If Count <= 0 Then Exit Sub
            Pending &= System.Text.Encoding.GetEncoding(28591).GetString(Buffer, 0, Count)
            Dim LineEnd As Integer = Pending.IndexOf(vbCrLf)
            Do While LineEnd >= 0
                Dim Frame As String = Pending.Substring(0, LineEnd)
                Pending = Pending.Substring(LineEnd + 2)
                SyncLock Frames
                    Frames.Add(Frame)
                End SyncLock
                Dim Reply As String = UnitAnswer(Frame)
                If Reply IsNot Nothing Then
                    Dim Bytes() As Byte = System.Text.Encoding.GetEncoding(28591).GetBytes(Reply & vbCrLf)
                    Line.Write(Bytes, 0, Bytes.Length)
                    Line.Flush()
                End If
                LineEnd = Pending.IndexOf(vbCrLf)
            Loop
        Loop
    End Sub

    ''' <summary>Main's loop (DoEvents and DoCom) until Done holds; False after Seconds.</summary>
    Public Function Pump(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Integer = 10) As Boolean
        Dim Limit As Date = Now.AddSeconds(Seconds)
        Do Until Done()
            If Now > Limit Then Return False
            Application.DoEvents()
            DoCom()
            Thread.Sleep(1)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs Act; each modal window it opens (message box, dialog) is handed to OnDialog and then
    ''' closed. Returns the titles and texts seen in them.
    ''' </summary>
    Public Function WithDialogs(ByVal Act As Action, Optional ByVal OnDialog As Action(Of Form) = Nothing) As String
        Dim Seen As String = ""
        Dim Handled As New HashSet(Of Form)
        Dim Closer As New System.Windows.Forms.Timer With {.Interval = 300}
        ' One dialog a tick, the newest first; a dialog opened while another is handled is
        ' handled by a tick of its own.
        AddHandler Closer.Tick, Sub()
                                    Dim Dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(Open) Open.Modal And Open.Visible And Not Handled.Contains(Open))
                                    If Dialog Is Nothing Then Exit Sub
                                    Handled.Add(Dialog)
                                    Seen &= Dialog.Name & "|" & Dialog.Text & "|" & Texts(Dialog) & Message(Dialog) & vbLf
                                    ' Posted, so that the timer ticks again for a dialog this one opens.
                                    Dialog.BeginInvoke(New MethodInvoker(Sub()
                                                                             If OnDialog IsNot Nothing Then OnDialog(Dialog)
                                                                             If Not Dialog.IsDisposed Then Dialog.Close()
                                                                         End Sub))
                                End Sub
        Closer.Start()
        Try
            Act()
        Finally
            Closer.Stop()
        End Try
        Return Seen
    End Function

    ''' <summary>Presses a message box's OK button.</summary>
    Public Sub PressOK(ByVal Dialog As Form)
        For Each Child As Control In Dialog.Controls
            If TypeOf Child Is Button And Child.Text = "OK" Then CType(Child, Button).PerformClick()
        Next
    End Sub

    ''' <summary>A message box draws its text itself and keeps it in a field of its own.</summary>
    Private Function Message(ByVal Dialog As Form) As String
        Message = ""
        For Each Field As Reflection.FieldInfo In Dialog.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            If Field.FieldType Is GetType(String) Then Message &= CStr(Field.GetValue(Dialog)) & " "
        Next
    End Function

    Private Function Texts(ByVal Parent As Control) As String
        Texts = ""
        For Each Child As Control In Parent.Controls
            Texts &= Child.Text & " " & Texts(Child)
        Next
    End Function
End Module

Public Module TestInput
    ''' <summary>Raises a control's Click (or a scroll bar's Scroll) as a user's action would.</summary>
    Public Sub UserClick(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>True when a click at the control's centre reaches it, not another control on top.</summary>
    Public Function ReachesByClick(ByVal Target As Control) As Boolean
        Dim Centre As New Point(Target.Left + Target.Width \ 2, Target.Top + Target.Height \ 2)
        Return Target.Parent.GetChildAtPoint(Centre, GetChildAtPointSkip.Invisible) Is Target
    End Function

    Public Sub UserScroll(ByVal Bar As ScrollBar, ByVal Value As Integer)
        Bar.Value = Value
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Bar, New Object() {New ScrollEventArgs(ScrollEventType.SmallIncrement, Value)})
    End Sub

    ''' <summary>The frames the tool sent that start with Head (after ESC).</summary>
    Public Function Sent(ByVal Head As String) As List(Of String)
        SyncLock Frames
            Return Frames.Where(Function(Frame) Frame.StartsWith(ChrW(27) & Head)).ToList()
        End SyncLock
    End Function
End Module
