Imports System.Net.Sockets

''' <summary>
''' Internet time from a daytime server (RFC 867, 13/tcp) in the NIST format
''' "JJJJJ YY-MM-DD HH:MM:SS TT L H msADV UTC(NIST) *".
''' </summary>
Public Module DayTime

    Public Server As String = "time.nist.gov"
    Public Port As Integer = 13

    ''' <summary>The server's time as UTC, or Nothing when it cannot be had.</summary>
    Public Function GetTime() As Date
        Try
            Using Client As New TcpClient
                Client.ReceiveTimeout = 5000
                Client.Connect(Server, Port)
                Using Reader As New IO.StreamReader(Client.GetStream, System.Text.Encoding.ASCII)
                    Dim Line As String = Reader.ReadToEnd
                    Dim Parts() As String = Line.Trim.Split(" "c)
                    If Parts.Length < 3 Then Return Nothing
                    Return Date.SpecifyKind(Date.ParseExact(Parts(1) & " " & Parts(2), "yy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture), DateTimeKind.Utc)
                End Using
            End Using
        Catch
            Return Nothing
        End Try
    End Function

End Module
