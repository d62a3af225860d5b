' Stand-in for the MSComm ActiveX control (AxMSCommLib.AxMSComm), which is not to be had here.
' COM n is the file "COMn" in the program's folder (a link to a tty). A background thread reads
' it, and OnComm is raised on the thread that opened the port when bytes arrive.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading

Namespace Global.AxMSCommLib

    Public Class AxMSComm
        Inherits System.Windows.Forms.Control
        Implements ISupportInitialize

        ''' <summary>CommEvent after bytes have arrived.</summary>
        Public Const comEvReceive As Short = 2

        Private ReadOnly Received As New System.Text.StringBuilder
        Private ReadOnly Latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)
        Private Port As FileStream
        Private Context As SynchronizationContext

        Public Event OnComm As EventHandler

        Public Property OcxState As System.Windows.Forms.AxHost.State
        Public Property CommPort As Short = 1
        Public Property RThreshold As Short
        Public ReadOnly Property CommEvent As Short

        Public Property PortOpen As Boolean
            Get
                Return Port IsNot Nothing
            End Get
            Set(ByVal Value As Boolean)
                ' Opening a port that is already open returns silently here; MSComm raises a "port
                ' already open" error.
                If Value = (Port IsNot Nothing) Then Exit Property
                If Value Then
                    Dim PortFile As String = Path.Combine(Path.GetDirectoryName(GetType(AxMSComm).Assembly.Location), "COM" & CommPort)
                    If Not File.Exists(PortFile) Then Throw New IOException("COM" & CommPort & " is not available")
                    Port = New FileStream(PortFile, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                    Context = If(SynchronizationContext.Current, New SynchronizationContext)
                    Dim Reader As New Thread(AddressOf ReadPort)
                    Reader.IsBackground = True
                    Reader.Start(Port)
                Else
                    Port.Dispose()
                    Port = Nothing
                End If
            End Set
        End Property

        Public WriteOnly Property Output As Object
            Set(ByVal Value As Object)
                ' Only text can be sent here; MSComm's Output also accepts a byte array.
                Dim Bytes() As Byte = Latin1.GetBytes(CStr(Value))
                Port.Write(Bytes, 0, Bytes.Length)
                Port.Flush()
            End Set
        End Property

        ''' <summary>
        ''' This is read-only here, whereas in MSComm, setting InBufferCount to 0 clears the receive
        ''' buffer.
        ''' </summary>
        Public ReadOnly Property InBufferCount As Short
            Get
                SyncLock Received
                    Return CShort(Received.Length)
                End SyncLock
            End Get
        End Property

        ''' <summary>Everything received so far; reading it empties the buffer.</summary>
        Public ReadOnly Property Input As Object
            Get
                SyncLock Received
                    Dim Text As String = Received.ToString()
                    Received.Length = 0
                    Return Text
                End SyncLock
            End Get
        End Property

        Private Sub ReadPort(ByVal Stream As Object)
            Dim Source As FileStream = CType(Stream, FileStream)
            Dim Buffer(4095) As Byte
            Do
                Dim Count As Integer
                Try
                    Count = Source.Read(Buffer, 0, Buffer.Length)
                Catch
                    Exit Do
                End Try
                If Count <= 0 OrElse Source IsNot Port Then Exit Do
                SyncLock Received
                    Received.Append(Latin1.GetString(Buffer, 0, Count))
                End SyncLock
                Context.Post(AddressOf RaiseReceive, Nothing)
            Loop
        End Sub

        Private Sub RaiseReceive(ByVal State As Object)
            If RThreshold > 0 AndAlso InBufferCount >= RThreshold Then
                _CommEvent = comEvReceive
                RaiseEvent OnComm(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
            If Disposing AndAlso Port IsNot Nothing Then PortOpen = False
            MyBase.Dispose(Disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
