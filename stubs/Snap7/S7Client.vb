' Snap7 replacement: a small working replacement of the Snap7 S7 client library (Siemens PLC),
' written from its callers in Form1, with only the members the program calls. No package registry
' serves Snap7 here.
'
' It really talks to the PLC over TCP, at port 102 of the address given to ConnectTo; here the PLC
' stand-in in stubs/PlcStandIn answers. The wire format is plain text, one ASCII line each way
' ended by LF:
'   STATUS                    -> RUN | STOP | anything else (status unknown)
'   READ <db> <start> <size>  -> DATA <the bytes in hex, two digits each> | ERROR <reason>
' No value is made up on the client's side: everything comes from the PLC.

Public Class S7Client

    Public Const errTCPConnectionFailed As Integer = 1
    Public Const errTCPNotConnected As Integer = 2
    Public Const errTCPDataExchange As Integer = 3
    Public Const errCliDataRead As Integer = 4

    Private Const IsoTcpPort As Integer = 102

    Private PLCAddress As String
    Private Client As TcpClient
    Private Reader As StreamReader
    Private Writer As StreamWriter

    ''' <summary>
    ''' The stand-in has a single CPU, so rack and slot do not reach the wire. Connect() reuses the
    ''' address given here.
    ''' </summary>
    Public Function ConnectTo(Address As String, Rack As Integer, Slot As Integer) As Integer
        PLCAddress = Address
        Return Connect()
    End Function

    Public Function Connect() As Integer
        Disconnect()
        Try
            Client = New TcpClient()
            Client.Connect(PLCAddress, IsoTcpPort)
            Reader = New StreamReader(Client.GetStream(), Text.Encoding.ASCII)
            Writer = New StreamWriter(Client.GetStream(), Text.Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbLf}
            Return 0
        Catch ex As Exception
            Disconnect()
            Return errTCPConnectionFailed
        End Try
    End Function

    Public Function Disconnect() As Integer
        If Client IsNot Nothing Then Client.Close()
        Client = Nothing
        Return 0
    End Function

    ''' <summary>
    ''' Status is 8 when the CPU runs, 4 when it is stopped and 0 when unknown, also when the PLC
    ''' cannot be reached.
    ''' </summary>
    Public Function PlcGetStatus(ByRef Status As Integer) As Integer
        Dim Answer As String = Nothing
        Dim Result As Integer = Request("STATUS", Answer)

        Select Case Answer
            Case "RUN" : Status = 8
            Case "STOP" : Status = 4
            Case Else : Status = 0
        End Select
        Return Result
    End Function

    ''' <summary>
    ''' Copies Size bytes of block DBNumber from byte Start into Buffer from index 0. A read that
    ''' the PLC refuses leaves Buffer as it was.
    ''' </summary>
    Public Function DBRead(DBNumber As Integer, Start As Integer, Size As Integer, Buffer As Byte()) As Integer
        Dim Answer As String = Nothing
        Dim Result As Integer = Request("READ " & DBNumber & " " & Start & " " & Size, Answer)

        If Result <> 0 Then Return Result
        If Not Answer.StartsWith("DATA ") OrElse Answer.Length <> 5 + 2 * Size Then Return errCliDataRead

        For i As Integer = 0 To Size - 1
            Buffer(i) = Convert.ToByte(Answer.Substring(5 + 2 * i, 2), 16)
        Next
        Return 0
    End Function

    Public Function ErrorText(Code As Integer) As String
        Select Case Code
            Case 0 : Return "OK"
            Case errTCPConnectionFailed : Return "TCP: connessione al PLC non riuscita"
            Case errTCPNotConnected : Return "TCP: client non connesso"
            Case errTCPDataExchange : Return "TCP: comunicazione con il PLC interrotta"
            Case errCliDataRead : Return "CPU: lettura del DB rifiutata dal PLC"
            Case Else : Return "Errore sconosciuto " & Code
        End Select
    End Function

    ''' <summary>
    ''' Sends one request line and reads the answer line. A broken connection is closed, so that
    ''' Connect() opens a new one.
    ''' </summary>
    Private Function Request(Line As String, ByRef Answer As String) As Integer
        If Client Is Nothing Then Return errTCPNotConnected
        Try
            Writer.WriteLine(Line)
            Answer = Reader.ReadLine()
            If Answer IsNot Nothing Then Return 0
        Catch ex As Exception
        End Try
        Disconnect()
        Return errTCPDataExchange
    End Function

End Class
