' Stand-in for the multiplex transmission unit, a device that is not to be had here. It opens the
' unit's end of a serial line (a tty, given as the argument) and answers the support tool's frames:
'   ESC R + bank(2) address(3) count(3) + sum(2) + CR LF
'       -> ESC A + count words as 4 hex digits + sum(2) + CR LF
'   ESC W + bank(2) address(3) count(3) + 4 characters + words + sum(2) + CR LF
'       -> stores the words, then ACK + CR LF
' The sum is the character sum from ESC through the last data character, modulo 256, as two hex
' digits. The address counts 16 to a word. Word memory is kept per bank and starts at zero.
' Each frame received is printed.
Imports System.IO
Imports System.Text

Public Module UnitSim

    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Public ReadOnly Memory As New Dictionary(Of String, Integer())

    Sub Main(ByVal Args As String())
        Using Line As New FileStream(Args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim Pending As New StringBuilder
            Dim Buffer(4095) As Byte
            Console.WriteLine("unit stand-in on " & Args(0))
            Do
                Dim Count As Integer = Line.Read(Buffer, 0, Buffer.Length)
                If Count <= 0 Then Exit Do
                Pending.Append(Latin1.GetString(Buffer, 0, Count))
                Dim Text As String = Pending.ToString()
                Dim LineEnd As Integer = Text.IndexOf(vbCrLf, StringComparison.Ordinal)
                Do While LineEnd >= 0
                    Console.WriteLine("got " & Text.Substring(0, LineEnd).Replace(ChrW(27), "<ESC>"))
                    Dim Reply As String = Answer(Text.Substring(0, LineEnd))
                    If Reply Is Nothing Then
                        Console.WriteLine("no answer")
                    Else
                        Dim Bytes As Byte() = Latin1.GetBytes(Reply & vbCrLf)
                        Line.Write(Bytes, 0, Bytes.Length)
                        Line.Flush()
                    End If
                    Text = Text.Substring(LineEnd + 2)
                    LineEnd = Text.IndexOf(vbCrLf, StringComparison.Ordinal)
                Loop
                Pending.Clear().Append(Text)
            Loop
        End Using
    End Sub

    Public Function Sum(ByVal Text As String) As String
        Dim Total As Integer = 0
        For Each Character As Char In Text
            Total += AscW(Character)
        Next
        Return (Total Mod 256).ToString("X2")
    End Function

    Public Function Words(ByVal Bank As String) As Integer()
        If Not Memory.ContainsKey(Bank) Then Memory(Bank) = New Integer(4095) {}
        Return Memory(Bank)
    End Function

    ''' <summary>The reply to one frame (without its line end), or Nothing for none.</summary>
    Public Function Answer(ByVal Frame As String) As String
        If Frame.Length < 12 OrElse Frame(0) <> ChrW(27) Then Return Nothing
        Dim Bank As String = Frame.Substring(2, 2)
        Dim Start As Integer = Convert.ToInt32(Frame.Substring(4, 3), 16) \ 16
        Dim Count As Integer = Convert.ToInt32(Frame.Substring(7, 3), 16)
        Dim Store As Integer() = Words(Bank)
        Select Case Frame(1)
            Case "R"c
                Dim Reply As New StringBuilder(ChrW(27) & "A")
                For i As Integer = 0 To Count - 1
                    Reply.Append(Store((Start + i) Mod Store.Length).ToString("X4"))
                Next
                Return Reply.ToString() & Sum(Reply.ToString())
            Case "W"c
                Dim Body As String = Frame.Substring(0, Frame.Length - 2)
                If Frame.Length < 16 OrElse Sum(Body) <> Frame.Substring(Frame.Length - 2) Then Return Nothing
                For i As Integer = 0 To (Body.Length - 14) \ 4 - 1
                    Store((Start + i) Mod Store.Length) = Convert.ToInt32(Body.Substring(14 + i * 4, 4), 16)
                Next
                Return ChrW(6)
        End Select
        Return Nothing
    End Function
End Module
