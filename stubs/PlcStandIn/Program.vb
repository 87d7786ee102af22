' PLC stand-in: a plain stand-in for the Siemens S7 PLC of station M30 (a device, not rebuilt), so
' that the program can run here. It listens on port 102 of this machine (127.0.0.1) and answers the
' Snap7 replacement in stubs/Snap7 with what it finds in the folder named on its command line,
' read again at each request, so a user or a test changes what the program shows by writing them:
'   CPU.txt     RUN or STOP
'   DB<n>.bin   the raw bytes of data block n (DB17.bin, DB100.bin...)
' The wire format is plain text, one ASCII line each way ended by LF:
'   STATUS                    -> the text of CPU.txt (empty when there is none)
'   READ <db> <start> <size>  -> DATA <the bytes in hex, two digits each> | ERROR <reason>
' A read of a block that has no file, or past its end, is refused.
'
' Use: mono PlcStandIn.exe <folder>
Module Program

    Private Folder As String

    Sub Main(args As String())
        Folder = args(0)
        Dim Listener As New TcpListener(IPAddress.Loopback, 102)
        Listener.Start()
        Console.WriteLine("PLC stand-in in ascolto su 127.0.0.1:102, dati in " & Path.GetFullPath(Folder))

        Do
            Dim Client As TcpClient = Listener.AcceptTcpClient()
            Dim Session As New Thread(Sub() Serve(Client))
            Session.IsBackground = True
            Session.Start()
        Loop
    End Sub

    Private Sub Serve(Client As TcpClient)
        Using Client
            Try
                Dim Reader As New StreamReader(Client.GetStream(), Text.Encoding.ASCII)
                Dim Writer As New StreamWriter(Client.GetStream(), Text.Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbLf}
                Dim Line As String = Reader.ReadLine()
                Do While Line IsNot Nothing
                    Writer.WriteLine(Answer(Line.Split(" "c)))
                    Line = Reader.ReadLine()
                Loop
            Catch ex As IOException
                ' The client went away; it connects again when it needs to.
            End Try
        End Using
    End Sub

    Private Function Answer(Words As String()) As String
        Select Case Words(0)
            Case "STATUS"
                Dim CpuFile As String = Path.Combine(Folder, "CPU.txt")
                If Not File.Exists(CpuFile) Then Return ""
                Return File.ReadAllText(CpuFile).Trim().ToUpperInvariant()

            Case "READ"
                Dim DBFile As String = Path.Combine(Folder, "DB" & Words(1) & ".bin")
                If Not File.Exists(DBFile) Then Return "ERROR DB" & Words(1) & " inesistente"
                Dim Data As Byte() = File.ReadAllBytes(DBFile)
                Dim Start As Integer = CInt(Words(2))
                Dim Size As Integer = CInt(Words(3))
                If Start + Size > Data.Length Then Return "ERROR lettura oltre la fine del DB" & Words(1)
                Return "DATA " & BitConverter.ToString(Data, Start, Size).Replace("-", "")

            Case Else
                Return "ERROR richiesta sconosciuta"
        End Select
    End Function

End Module
