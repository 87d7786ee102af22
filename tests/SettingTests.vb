' The settings dialog, through FormSetting as the Setting menu opens it.
<Collection("Stazione")>
Public Class SettingTests

    ''' <summary>
    ''' Premi returns the key after the KeyPress handlers have run, and ChrW(0) means the key was
    ''' swallowed.
    ''' </summary>
    <Fact>
    Public Sub Setting_FiltraITasti()
        Using Form As New FormSetting()
            Form.Show()

            Form.TextBoxDBComm.Text = ""
            ' In the DB box a letter is refused, control character 24 passes and "0" is refused in
            ' an empty box. After four digits a fifth is refused, while backspace (8) still
            ' passes.
            Assert.Equal(ChrW(0), Premi(Form.TextBoxDBComm, "a"c))
            Assert.Equal(ChrW(24), Premi(Form.TextBoxDBComm, ChrW(24)))
            Assert.Equal(ChrW(0), Premi(Form.TextBoxDBComm, "0"c))
            Form.TextBoxDBComm.Text = "1234"
            Assert.Equal(ChrW(0), Premi(Form.TextBoxDBComm, "5"c))
            Assert.Equal(ChrW(8), Premi(Form.TextBoxDBComm, ChrW(8)))

            ' Rack and slot each take a single digit.
            For Each Casella As TextBox In {Form.TextBoxPLCRack, Form.TextBoxPLCSlot}
                Casella.Text = ""
                Assert.Equal("1"c, Premi(Casella, "1"c))
                Casella.Text = "1"
                Assert.Equal(ChrW(0), Premi(Casella, "2"c))
                Assert.Equal(ChrW(8), Premi(Casella, ChrW(8)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Setting_RifiutaUnIndirizzoIpMalFormato()
        Using Form As New FormSetting()
            Form.Show()
            ' The IP box gets focus first, so that moving focus to the rack box triggers its
            ' check.
            Form.TextBoxPLCIp.Focus()

            Form.TextBoxPLCIp.Text = "127.0.0.1"
            ' A valid address opens no box, so Rispondi returns Nothing, and the text is kept.
            Assert.Null(Rispondi("OK", Sub() Form.TextBoxPLCRack.Focus()))
            Assert.Equal("127.0.0.1", Form.TextBoxPLCIp.Text)

            Form.TextBoxPLCIp.Focus()
            ' The 256 is out of range for an octet, so the box is shown and the field is emptied.
            Form.TextBoxPLCIp.Text = "127.0.0.256"
            Assert.Equal("L'indirizzo IP non è del formato appropriato!", Rispondi("OK", Sub() Form.TextBoxPLCRack.Focus()))
            Assert.Equal("", Form.TextBoxPLCIp.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Setting_SalvaRifiutaUnCampoVuotoEScriveLaConfigurazione()
        ' The test host's own config file is read first, so that Finally can write the four old
        ' values back.
        Dim Config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Dim Chiavi As String() = {"PLC_IP", "PLC_RACK", "PLC_SLOT", "DB_COMM"}
        Dim Prima As String() = Chiavi.Select(Function(c) Config.AppSettings.Settings(c).Value).ToArray()
        Dim Form As New FormSetting()
        Try
            Form.Show()
            ' The form opens with the values saved in the config.
            Assert.Equal(Prima, {Form.TextBoxPLCIp.Text, Form.TextBoxPLCRack.Text, Form.TextBoxPLCSlot.Text, Form.TextBoxDBComm.Text})

            Form.TextBoxPLCSlot.Text = ""
            ' Save stops at the empty slot, and the message names that field.
            Assert.Equal("Il campo Slot PLC è vuoto, correggere e riprovare", Rispondi("OK", AddressOf Form.ButtonSave.PerformClick))

            Form.TextBoxPLCRack.Text = "1"
            Form.TextBoxPLCSlot.Text = "3"
            Form.TextBoxDBComm.Text = "250"
            ' Cancel only turns down the restart: the form stays open and the values are already
            ' saved, with the IP left as it was.
            Assert.Equal("Configurazione Salvata, Riavviare L'Applicazione?", Rispondi("Cancel", AddressOf Form.ButtonSave.PerformClick))
            Assert.True(Form.Visible)
            Dim Salvata As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            Assert.Equal({Prima(0), "1", "3", "250"}, Chiavi.Select(Function(c) Salvata.AppSettings.Settings(c).Value).ToArray())

            ' No closes and disposes the form.
            Rispondi("No", AddressOf Form.ButtonSave.PerformClick)
            Assert.True(Form.IsDisposed)
        Finally
            Form.Dispose()
            For i As Integer = 0 To Chiavi.Length - 1
                Config.AppSettings.Settings(Chiavi(i)).Value = Prima(i)
            Next
            Config.Save(ConfigurationSaveMode.Modified)
            ' RefreshSection makes later reads of AppSettings in this process see the restored
            ' values rather than cached ones.
            ConfigurationManager.RefreshSection("appSettings")
        End Try
    End Sub

End Class
