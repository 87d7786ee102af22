' Test bench: the PLC stand-in of stubs/ started once for all the tests, and the helpers that drive
' the forms (message boxes, keys, waits) and the built program in its own process.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("Stazione")>
Public Class Stazione
    Implements ICollectionFixture(Of PlcSimulato)
End Class

''' <summary>
''' The PLC stand-in run as its own process, with the folder of files it serves. DB holds DB_COMM
''' as the tests fill it; Pubblica writes it for the stand-in.
''' </summary>
Public Class PlcSimulato
    Implements IDisposable

    Public ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "m30-plc-" & Guid.NewGuid().ToString("N"))
    Public DB As Byte()
    Private Processo As Process

    Public Sub New()
        Directory.CreateDirectory(Cartella)
        Azzera()
        Avvia()
    End Sub

    ''' <summary>
    ''' A running CPU, no pallet, DB_COMM all zero.
    ''' </summary>
    Public Sub Azzera()
        Cpu("RUN")
        Pallet(False)
        DB = New Byte(&H600 + 255) {}
        Pubblica()
    End Sub

    Public Sub Cpu(stato As String)
        Scrivi("CPU.txt", Text.Encoding.ASCII.GetBytes(stato))
    End Sub

    ''' <summary>
    ''' DB17 byte 124 bit 1 tells that a pallet is in the station.
    ''' </summary>
    Public Sub Pallet(presente As Boolean)
        Dim DB17(124) As Byte
        DB17(124) = If(presente, 2, 0)
        Scrivi("DB17.bin", DB17)
    End Sub

    ' Offsets are those of PLCrw, from &H600 of DB_COMM.
    Public Sub Int(offset As Integer, valore As Short)
        DB(&H600 + offset) = CByte((valore >> 8) And &HFF)
        DB(&H600 + offset + 1) = CByte(valore And &HFF)
    End Sub

    Public Sub Stringa(offset As Integer, testo As String)
        DB(&H600 + offset) = 16
        DB(&H600 + offset + 1) = CByte(testo.Length)
        Text.Encoding.ASCII.GetBytes(testo).CopyTo(DB, &H600 + offset + 2)
    End Sub

    Public Sub Bit(offset As Integer, numero As Integer)
        DB(&H600 + offset) = DB(&H600 + offset) Or CByte(1 << numero)
    End Sub

    Public Sub Pubblica()
        Scrivi("DB" & ConfigurationManager.AppSettings("DB_COMM") & ".bin", DB)
    End Sub

    ''' <summary>
    ''' Each file is replaced whole, so the stand-in never reads one half written.
    ''' </summary>
    Private Sub Scrivi(nome As String, dati As Byte())
        Dim destinazione As String = Path.Combine(Cartella, nome)
        File.WriteAllBytes(destinazione & ".tmp", dati)
        If File.Exists(destinazione) Then
            File.Replace(destinazione & ".tmp", destinazione, Nothing)
        Else
            File.Move(destinazione & ".tmp", destinazione)
        End If
    End Sub

    Public Sub Avvia()
        Processo = Banco.Mono("PlcStandIn.exe", """" & Cartella & """", Banco.Cartella)
        Assert.True(Banco.Attendi(AddressOf Ascolta, 10), "Il PLC simulato non si avvia")
    End Sub

    Private Function Ascolta() As Boolean
        Try
            Using Client As New Net.Sockets.TcpClient(ConfigurationManager.AppSettings("PLC_IP"), 102)
            End Using
            Return True
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    Public Sub Ferma()
        Processo.Kill()
        Processo.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Processo.HasExited Then Ferma()
        Directory.Delete(Cartella, True)
    End Sub

End Class

Public Module Banco

    Public ReadOnly Cartella As String = AppDomain.CurrentDomain.BaseDirectory
    Public Const Titolo As String = "M30 Station Supervisor - Esecuzione Codice a 64 bit"

    ''' <summary>
    ''' Form1 as the program opens it: shown, so that Form1_Load starts the refresh and connects.
    ''' </summary>
    Public Function ApriForm1() As Form1
        Dim Form As New Form1()
        Form.Show()
        Return Form
    End Function

    Public Sub Chiudi(Form As Form1)
        Form.CloseProcess()
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Pumps this thread's messages until the condition holds; False when the seconds run out.
    ''' </summary>
    Public Function Attendi(condizione As Func(Of Boolean), Optional secondi As Double = 5) As Boolean
        Dim Limite As Date = Date.Now.AddSeconds(secondi)
        Do Until condizione()
            If Date.Now > Limite Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs azione, answers the message box it opens with the button named risposta and returns
    ''' the text of that box (Nothing when none opened).
    ''' </summary>
    Public Function Rispondi(risposta As String, azione As Action) As String
        Dim Testo As String = Nothing
        Dim Orologio As New Timer With {.Interval = 100}
        AddHandler Orologio.Tick,
            Sub()
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Finestra.GetType().Name = "MessageBoxForm" Then
                        Orologio.Stop()
                        Testo = Finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Finestra)
                        Finestra.Controls.OfType(Of Button)().First(Function(b) b.Text = risposta).PerformClick()
                    End If
                Next
            End Sub
        Orologio.Start()
        Try
            azione()
        Finally
            Orologio.Dispose()
        End Try
        Return Testo
    End Function

    ''' <summary>
    ''' A key typed in a text box: the character that its KeyPress handlers let through.
    ''' </summary>
    Public Function Premi(casella As TextBox, tasto As Char) As Char
        Dim Evento As New KeyPressEventArgs(tasto)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(casella, {Evento})
        Return Evento.KeyChar
    End Function

    Public Function Mono(programma As String, argomenti As String, cartellaLavoro As String) As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(cartellaLavoro, programma) & """ " & argomenti) With {.UseShellExecute = False, .WorkingDirectory = cartellaLavoro})
    End Function

    Public Function Comando(programma As String, argomenti As String) As String
        Using Processo As Process = Process.Start(New ProcessStartInfo(programma, argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Uscita As String = Processo.StandardOutput.ReadToEnd()
            Processo.WaitForExit()
            Return Uscita.Trim()
        End Using
    End Function

    ''' <summary>
    ''' The X window of process programma whose whole title is titoloFinestra, once it is shown (""
    ''' when it never is). A second more lets Mono finish laying it out before it takes clicks.
    ''' </summary>
    Public Function CercaFinestra(programma As Integer, titoloFinestra As String) As String
        Dim Id As String = ""
        Attendi(Function()
                    Id = Comando("xdotool", "search --pid " & programma & " --onlyvisible --name ""^" & titoloFinestra & "$""")
                    Return Id <> ""
                End Function, 20)
        Threading.Thread.Sleep(1000)
        Return Id.Split(CChar(vbLf))(0)
    End Function

    ''' <summary>
    ''' A click at x, y of the window, as the program lays it out under Mono.
    ''' </summary>
    Public Sub Clic(finestra As String, x As Integer, y As Integer)
        Comando("xdotool", "mousemove --window " & finestra & " " & x & " " & y & " click 1")
        Threading.Thread.Sleep(1000)
    End Sub

End Module
