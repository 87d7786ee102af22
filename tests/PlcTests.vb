' Connect, Disconnect and the live station view, through Form1 against the PLC stand-in.
<Collection("Stazione")>
Public Class PlcTests

    Private ReadOnly Plc As PlcSimulato
    ''' <summary>
    ''' These are the back colours the labels are checked against: Verde goes with OK, Rosso with KO
    ''' and Giallo with the undecided "/".
    ''' </summary>
    Private ReadOnly Verde As Color = Color.FromArgb(128, 255, 128)
    Private ReadOnly Rosso As Color = Color.FromArgb(255, 128, 128)
    Private ReadOnly Giallo As Color = Color.FromArgb(255, 255, 192)

    Public Sub New(plc As PlcSimulato)
        Me.Plc = plc
        plc.Azzera()
    End Sub

    <Fact>
    Public Sub Connetti_RiesceColPlcEFallisceSenza()
        Dim Form As Form1 = ApriForm1()
        Try
            ' Attendi pumps this thread's messages, so the refresh started by Form1_Load can
            ' connect. Once connected, only Disconnect is left enabled.
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "OK"))
            Assert.False(Form.ConnettiToolStripMenuItem.Enabled)
            Assert.True(Form.DisconnettiToolStripMenuItem.Enabled)
        Finally
            Chiudi(Form)
        End Try

        ' A form not shown has no refresh thread, which would soon turn the label to "?".
        Plc.Ferma()
        Using Scollegato As New Form1()
            Dim Messaggio As String = Rispondi("OK", AddressOf Scollegato.PLC_Connect)
            Plc.Avvia()
            Assert.Equal(New Snap7.S7Client().ErrorText(Snap7.S7Client.errTCPConnectionFailed), Messaggio)
            Assert.Equal("KO", Scollegato.LabelPLCStConn.Text)
            Assert.Equal(Rosso, Scollegato.LabelPLCStConn.BackColor)
            Assert.True(Scollegato.ConnettiToolStripMenuItem.Enabled)
            Assert.False(Scollegato.DisconnettiToolStripMenuItem.Enabled)

            ' No refresh thread runs on this form, so the label is checked at once. It holds what
            ' the click itself set.
            Scollegato.ConnettiToolStripMenuItem.PerformClick()
            Assert.Equal("OK", Scollegato.LabelPLCStConn.Text)
            Assert.Equal(Verde, Scollegato.LabelPLCStConn.BackColor)
            Assert.False(Scollegato.ConnettiToolStripMenuItem.Enabled)
            Scollegato.PLC_Disconnect()
        End Using
    End Sub

    <Fact>
    Public Sub Disconnetti_FermaLaLettura()
        ' The pallet file is written before the form opens, so the first refresh already finds bit
        ' 1 of DB17 byte 124 set.
        Plc.Pallet(True)
        Dim Form As Form1 = ApriForm1()
        Try
            Assert.True(Attendi(Function() Form.GroupBoxNPallet.Visible))

            ' Disconnect acts at once: label and menus are checked without waiting.
            Form.DisconnettiToolStripMenuItem.PerformClick()
            Assert.Equal("KO", Form.LabelPLCStConn.Text)
            Assert.True(Form.ConnettiToolStripMenuItem.Enabled)
            Assert.False(Form.DisconnettiToolStripMenuItem.Enabled)

            ' Nothing reads the PLC any more: the next refreshes show neither OK nor the pallet.
            Attendi(Function() False, 2.5)
            ' Only "not OK" is checked, so any text the later refreshes put on the label passes.
            Assert.NotEqual("OK", Form.LabelPLCStConn.Text)
            Assert.False(Form.GroupBoxNPallet.Visible)
        Finally
            Chiudi(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Vista_MostraIlPalletLetto()
        ' Offsets count from &H600 of DB_COMM, and Int writes high byte first, as S7.GetIntAt
        ' reads it. So 42 becomes bytes 0 and 42 at &H600 and &H601.
        Plc.Int(0, 42)
        Plc.Int(22, 5) : Plc.Int(24, 10) : Plc.Int(26, 3) : Plc.Int(28, 30)
        ' Stringa writes an S7 STRING of max length 16: a max-length byte, a length byte, then the
        ' characters, 18 bytes in all. That is why the strings sit at 30, 48 and 66, and the INTs
        ' resume at 66 + 18 = 84.
        Plc.Stringa(30, "A42301100") : Plc.Stringa(48, "5Q8440600") : Plc.Stringa(66, "A72000500")
        Plc.Int(84, 30) : Plc.Int(86, 20)
        Plc.Int(88, 6) : Plc.Int(90, 20) : Plc.Int(92, 4) : Plc.Int(94, 20)
        ' The same 18-byte spacing applies here: 96, 114, 132, ending at 150.
        Plc.Stringa(96, "MR146450-2980") : Plc.Stringa(114, "5Q4745100") : Plc.Stringa(132, "MR246510-0820")
        Plc.Int(150, 10) : Plc.Int(152, 99)
        ' Bit ORs into the byte, so the two bits later set in byte 252 both stay set.
        Plc.Bit(250, 0)                     ' M10 Buono
        Plc.Bit(251, 5)                     ' A15a Avv6 Scarto
        Plc.Bit(251, 6)                     ' A15b Viti buono
        Plc.Bit(252, 2) : Plc.Bit(252, 3)   ' M20 Buono e Scarto
        Plc.Bit(252, 5)                     ' A25a Scarto
        ' Int, Stringa and Bit change only the bytes in memory, while Pallet and Cpu write their
        ' files themselves. Pubblica must therefore come before the form reads DB_COMM.
        Plc.Pubblica()
        Plc.Pallet(True)

        Dim Form As Form1 = ApriForm1()
        Try
            ' Once the pallet number shows, the other labels are asserted without any further
            ' wait.
            Assert.True(Attendi(Function() Form.LabelStPallet.Text = "42"))
            Assert.True(Form.GroupBoxDP.Visible And Form.GroupBoxPR.Visible And Form.GroupBoxFifoM30.Visible)

            ' Some expected texts, such as "MR146431-6420" and "AMBRA", were never written to the
            ' block. Form1 derives them from the values read.
            Assert.Equal({"5", "SINISTRA", "6 Avvitature Lucida", "30 Nessuna Descrizione", "A42301100", "5Q8440600", "A72000500", "MR146431-6420", "AMBRA"},
                         {Form.LabelDPStNRicetta.Text, Form.LabelDPStGuida.Text, Form.LabelDPStAvvitatura.Text, Form.LabelDPStPrisma.Text, Form.LabelDPStPcb.Text,
                          Form.LabelDPStMostrina.Text, Form.LabelDPStBriglia.Text, Form.LabelDPStFiltrolucemostrina.Text, Form.LabelDPStFiltromy21.Text})
            Assert.Equal({"6", "DESTRA", "6 Avvitature Opaca", "MR146431-6320", "MR146450-2980", "5Q4745100", "MR246510-0820", "ASSENTE", "99 Nessuna Descrizione"},
                         {Form.LabelPRStNRicetta.Text, Form.LabelPRStGuida.Text, Form.LabelPRStAvvitatura.Text, Form.LabelPRStPrisma.Text, Form.LabelPRStPcb.Text,
                          Form.LabelPRStMostrina.Text, Form.LabelPRStBriglia.Text, Form.LabelPRStFiltrolucemostrina.Text, Form.LabelPRStFiltromy21.Text})

            ' Buono only: OK; Scarto only: KO; both or neither: "/".
            Assert.Equal({"OK", "KO", "/", "/"}, {Form.LabelFStM10Res.Text, Form.LabelFStA25aRes.Text, Form.LabelFStM20Res.Text, Form.LabelFStA25bRes.Text})
            ' The colours follow the same three outcomes as the texts.
            Assert.Equal({Verde, Rosso, Giallo, Giallo}, {Form.LabelFStM10Res.BackColor, Form.LabelFStA25aRes.BackColor, Form.LabelFStM20Res.BackColor, Form.LabelFStA25bRes.BackColor})
            ' The A15 labels take a single bit each: 251.5 set gives Rosso, 251.6 set gives Verde,
            ' and A15aAvv1, with no bit set, stays Giallo.
            Assert.Equal({Rosso, Verde, Giallo}, {Form.LabelFStA15aAvv6.BackColor, Form.LabelFStA15bCkV.BackColor, Form.LabelFStA15aAvv1.BackColor})

            Assert.Equal({"LAMP", "LAMP", "LAMP", "LED", "LED", "LED"},
                         {Form.LabelLStDpSx.Text, Form.LabelLStDpDx.Text, Form.LabelLStDpPcb.Text, Form.LabelLStPrSx.Text, Form.LabelLStPrDx.Text, Form.LabelLStPrPcb.Text})
            Assert.Equal("LUCIDA MONT BLANK", Form.LabelStDescMostrina.Text)
            ' For this mostrina code a picture is found.
            Assert.NotNull(Form.PictureBoxMostrina.Image)
        Finally
            Chiudi(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Vista_LaMostrinaDecideDescrizioneFotoEIndicatorePcb()
        ' This mostrina code gives a description of its own and hides the DP PCB indicator.
        Plc.Stringa(48, "1B6445100")
        Plc.Pubblica()
        Plc.Pallet(True)

        Dim Form As Form1 = ApriForm1()
        Try
            Assert.True(Attendi(Function() Form.LabelStDescMostrina.Text = "RISCALDATA OPACA NERA"))
            Assert.False(Form.LabelLStDpPcb.Visible)

            ' This code takes its picture from the light filter, and 10 has none.
            Plc.Stringa(48, "5Q8440600") : Plc.Int(84, 10)
            Plc.Pubblica()
            Assert.True(Attendi(Function() Form.LabelStDescMostrina.Text = "LUCIDA MONT BLANK"))
            ' With light filter 10 the description is still found, but no picture is shown.
            Assert.Null(Form.PictureBoxMostrina.Image)
            Assert.True(Form.LabelLStDpPcb.Visible)

            ' The length byte becomes 2, so the older characters still stored after "X1" are not
            ' read. The unknown code is shown as written, with no description and no picture.
            Plc.Stringa(48, "X1")
            Plc.Pubblica()
            Assert.True(Attendi(Function() Form.LabelDPStMostrina.Text = "X1"))
            Assert.Equal("", Form.LabelStDescMostrina.Text)
            Assert.Null(Form.PictureBoxMostrina.Image)
        Finally
            Chiudi(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Vista_SenzaPalletOInStopNascondeIPannelli()
        Plc.Pallet(True)
        Dim Form As Form1 = ApriForm1()
        Try
            Assert.True(Attendi(Function() Form.GroupBoxNPallet.Visible))

            ' With no pallet every panel hides, yet the connection label stays OK.
            Plc.Pallet(False)
            Assert.True(Attendi(Function() Not Form.GroupBoxNPallet.Visible))
            Assert.False(Form.GroupBoxDP.Visible Or Form.GroupBoxPR.Visible Or Form.GroupBoxFifoM30.Visible Or Form.PictureBoxMostrina.Visible)
            Assert.Equal("OK", Form.LabelPLCStConn.Text)

            Plc.Pallet(True)
            Assert.True(Attendi(Function() Form.GroupBoxNPallet.Visible))
            ' CPU.txt is read at each STATUS request, so STOP shows without restarting anything.
            ' It turns the label KO and hides the panels.
            Plc.Cpu("STOP")
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "KO" And Not Form.GroupBoxNPallet.Visible))
            Assert.Equal(Rosso, Form.LabelPLCStConn.BackColor)
            Assert.False(Form.GroupBoxDP.Visible Or Form.GroupBoxPR.Visible Or Form.GroupBoxFifoM30.Visible)

            Plc.Cpu("RUN")
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "OK" And Form.GroupBoxNPallet.Visible))
        Finally
            Chiudi(Form)
        End Try
    End Sub

    <Fact>
    Public Sub Vista_RiconnetteQuandoIlPlcTorna()
        Dim Form As Form1 = ApriForm1()
        Try
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "OK"))
            Plc.Ferma()
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "?"))
            Plc.Avvia()
            Assert.True(Attendi(Function() Form.LabelPLCStConn.Text = "OK"))
        Finally
            Chiudi(Form)
        End Try
    End Sub

End Class
