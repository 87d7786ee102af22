' The built program run as its users run it: its own Mono process and window, driven with xdotool
' at the places where Mono lays out its menus.
<Collection("Stazione")>
Public Class ProgrammaTests

    Public Sub New(plc As PlcSimulato)
        plc.Azzera()
    End Sub

    <Fact>
    Public Sub Avvio_ApreLaFinestraPrincipale()
        ' CercaFinestra returns "" when no visible window with exactly this title appears within
        ' 20 s.
        Dim Programma As Process = Mono("M30StSupervisor.exe", "", Cartella)
        Try
            Assert.NotEqual("", CercaFinestra(Programma.Id, Titolo))
        Finally
            ' Killing in Finally keeps the program from outliving a failed assert.
            Programma.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Chiudi_SiTerminaIlProgramma()
        Dim Programma As Process = Mono("M30StSupervisor.exe", "", Cartella)
        Try
            Dim Finestra As String = CercaFinestra(Programma.Id, Titolo)
            ' These are the spots where Mono draws the File menu and its Chiudi item. Return
            ' answers the confirmation, after which the process must end within 10 s.
            Clic(Finestra, 20, 12)      ' File
            Clic(Finestra, 70, 41)      ' Chiudi
            Comando("xdotool", "key Return")
            Assert.True(Programma.WaitForExit(10000))
        Finally
            If Not Programma.HasExited Then Programma.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Setting_SalvaSiRiavviaIlProgrammaConINuoviValori()
        ' A copy of its own, since Salva rewrites the config file beside the program.
        Dim Copia As String = Path.Combine(Path.GetTempPath(), "m30-programma-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Copia)
        ' Only the .exe, .dll and .config files are copied, which is enough for the program to run
        ' from the copy.
        For Each Sorgente As String In Directory.GetFiles(Cartella).Where(Function(f) f.EndsWith(".exe") Or f.EndsWith(".dll") Or f.EndsWith(".config"))
            File.Copy(Sorgente, Path.Combine(Copia, Path.GetFileName(Sorgente)))
        Next
        Dim Eseguibile As String = Path.Combine(Copia, "M30StSupervisor.exe")
        Dim Programma As Process = Mono("M30StSupervisor.exe", "", Copia)
        Try
            ' This clicks the Setting menu; the second search waits for the dialog window.
            Clic(CercaFinestra(Programma.Id, Titolo), 136, 12)        ' Setting
            Assert.NotEqual("", CercaFinestra(Programma.Id, "Setting"))
            ' Rack 1, Slot 3, Salva; then Yes, the default button of the question.
            Comando("xdotool", "key Tab End BackSpace 1 Tab End BackSpace 3 Tab space")
            Threading.Thread.Sleep(1000)
            ' Return answers the restart question, and the first process must then exit.
            Comando("xdotool", "key Return")
            Assert.True(Programma.WaitForExit(10000))

            Dim Nuovo As String = ""
            Assert.True(Attendi(Function()
                                    ' pgrep -f matches the copy's path on the command line,
                                    ' printing one id per line. The single-line check below
                                    ' therefore proves exactly one restarted instance.
                                    Nuovo = Comando("pgrep", "-f " & Eseguibile)
                                    Return Nuovo <> ""
                                End Function, 10))
            Assert.DoesNotContain(vbLf, Nuovo)
            Assert.NotEqual("", CercaFinestra(CInt(Nuovo), Titolo))
            ' The new values must be in the config file of the copy.
            Dim Config As String = File.ReadAllText(Eseguibile & ".config")
            Assert.Contains("<add key=""PLC_RACK"" value=""1"" />", Config)
            Assert.Contains("<add key=""PLC_SLOT"" value=""3"" />", Config)
        Finally
            If Not Programma.HasExited Then Programma.Kill()
            ' The restarted instance was not started by the test, so Programma cannot end it.
            ' pkill does.
            Comando("pkill", "-f " & Eseguibile)
            Directory.Delete(Copia, True)
        End Try
    End Sub

End Class
