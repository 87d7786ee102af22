' The File and ? menus of Form1.
<Collection("Stazione")>
Public Class MenuTests

    Public Sub New(plc As PlcSimulato)
        plc.Azzera()
    End Sub

    <Fact>
    Public Sub Chiudi_NoOAnnullaEIlPulsanteDellaFinestraLascianoAperto()
        Dim Form As Form1 = ApriForm1()
        Try
            ' Rispondi returns the text of the box it answered, so this checks the question asked.
            ' The Cancel answer and the plain Close that follow must leave the form shown as well.
            Assert.Equal("Sei Sicuro Di Volere Chiudere L'Applicazione?", Rispondi("No", AddressOf Form.ChiudiToolStripMenuItem.PerformClick))
            Rispondi("Cancel", AddressOf Form.ChiudiToolStripMenuItem.PerformClick)
            Form.Close()
            Assert.True(Form.Visible)
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "OK"))
        Finally
            Chiudi(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Informazioni_MostraNomeVersioneEContatto()
        Dim Form As Form1 = ApriForm1()
        Try
            Dim Testo As String = Rispondi("OK", AddressOf Form.ToolStripMenuItem1.PerformClick)
            Assert.Contains("Applicazione: Supervisor Station M30", Testo)
            Assert.Contains("Versione: 1.0", Testo)
            Assert.Contains("Email: sviluppo@supervisor.example", Testo)
        Finally
            Chiudi(Form)
        End Try
    End Sub

End Class
