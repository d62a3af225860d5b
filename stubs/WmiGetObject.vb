' Stand-in for WMI, which is not to be had here: GetObject("winmgmts:...") answers ExecQuery with
' the COM ports that exist, the files "COMn" in the program's folder that the serial stand-in
' opens. Any other name goes on to the Visual Basic runtime's GetObject.
Imports System.IO

Public Module WmiGetObject

    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
            Return New WmiService
        End If
        Return Interaction.GetObject(PathName, [Class])
    End Function

    Public Class WmiService
        ''' <summary>Every query lists the serial ports.</summary>
        Public Function ExecQuery(ByVal Query As String) As Collection
            ExecQuery = New Collection
            For Each PortFile As String In Directory.GetFiles(Path.GetDirectoryName(GetType(WmiService).Assembly.Location), "COM*")
                Dim Number As String = Path.GetFileName(PortFile).Substring(3)
                If Number <> "" AndAlso Number.Length <= 2 AndAlso IsNumeric(Number) Then ExecQuery.Add(New WmiSerialPort(CShort(Number)))
            Next
        End Function
    End Class

    Public Class WmiSerialPort
        Public ReadOnly Caption As String
        Public ReadOnly Name As String
        Public ReadOnly ProviderType As String = "RS232 Port"
        Public ReadOnly StatusInfo As Short = 3

        Public Sub New(ByVal Number As Short)
            Caption = "Communications Port (COM" & Number & ")"
            Name = Caption
        End Sub
    End Class
End Module
