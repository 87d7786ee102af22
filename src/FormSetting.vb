' Lets the user view and edit the PLC IP, rack, slot and DB Comm values stored in the executable's
' appSettings. Load fills four text boxes from the cached settings, and the input handlers limit
' what can be typed. Save refuses any empty field, writes the values into the configuration object
' opened when the form was created, saves them and refreshes the cache, then offers a restart.
Imports System.Configuration

Public Class FormSetting

    ''' <summary>
    ''' Opened once per form instance; ButtonSave_Click writes into this object, while Load reads
    ''' ConfigurationManager's cached copy.
    ''' </summary>
    Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

    Private Sub FormSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim appSettings As Specialized.NameValueCollection = ConfigurationManager.AppSettings

        TextBoxPLCIp.Text = appSettings("PLC_IP")
        TextBoxPLCRack.Text = appSettings("PLC_RACK")
        TextBoxPLCSlot.Text = appSettings("PLC_SLOT")
        TextBoxDBComm.Text = appSettings("DB_COMM")

    End Sub

    Private Sub TextBoxPLCIp_LostFocus(sender As Object, e As EventArgs) Handles TextBoxPLCIp.LostFocus

        Dim r As New System.Text.RegularExpressions.Regex("^(?:(?:25[0-5]|2[0-4]\d|[01]\d\d|\d?\d)(?(?=\.?\d)\.)){4}$")

        If r.IsMatch(TextBoxPLCIp.Text) = False Then
            MessageBox.Show("L'indirizzo IP non è del formato appropriato!")
            ' Clearing a bad address leaves the field empty, so ButtonSave_Click refuses to save
            ' until a valid one is entered.
            TextBoxPLCIp.Text = ""
        End If

    End Sub

    Private Sub TextBoxDBComm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxDBComm.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Characters below '0' (48) are dropped except backspace (8) and 24; characters above '9'
        ' (57) are also dropped.
        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then  '24 -> CTRL-X 
            'this is an illegal character so eliminate it!
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If

        ' Blocks a leading zero.
        If e.KeyChar = "0" And TextBoxDBComm.TextLength = 0 Then
            KeyAscii = 0
        End If

        ' Allows at most four characters: with "1234" typed, a further "5" becomes Chr(0), but
        ' backspace still passes.
        If TextBoxDBComm.TextLength > 3 And KeyAscii <> 8 Then
            KeyAscii = 0
        End If

        'store resulting keyascii back to the textbox
        e.KeyChar = Chr(KeyAscii)

    End Sub

    Private Sub TextBoxPLCRack_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxPLCRack.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then  '24 -> CTRL-X 
            'this is an illegal character so eliminate it!
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If

        ' Rack takes a single digit; once one is present, only backspace gets through.
        If TextBoxPLCRack.TextLength > 0 And KeyAscii <> 8 Then
            KeyAscii = 0
        End If

        'store resulting keyascii back to the textbox
        e.KeyChar = Chr(KeyAscii)

    End Sub

    Private Sub TextBoxPLCSlot_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxPLCSlot.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 Then  '24 -> CTRL-X 
            'this is an illegal character so eliminate it!
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If

        If TextBoxPLCSlot.TextLength > 0 And KeyAscii <> 8 Then
            KeyAscii = 0
        End If

        'store resulting keyascii back to the textbox
        e.KeyChar = Chr(KeyAscii)

    End Sub


    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click

        ' Checks run in field order and stop at the first empty one, so only one message is shown.
        If TextBoxPLCIp.Text = "" Then
            MsgBox("Il campo IP PLC è vuoto, correggere e riprovare")
            Exit Sub
        End If

        If TextBoxPLCRack.Text = "" Then
            MsgBox("Il campo Rack PLC è vuoto, correggere e riprovare")
            Exit Sub
        End If

        If TextBoxPLCSlot.Text = "" Then
            MsgBox("Il campo Slot PLC è vuoto, correggere e riprovare")
            Exit Sub
        End If

        If TextBoxDBComm.Text = "" Then
            MsgBox("Il campo DB Comm è vuoto, correggere e riprovare")
            Exit Sub
        End If

        ' Each key must already exist in appSettings, because Item returns Nothing for an absent
        ' key.
        config.AppSettings.Settings.Item("PLC_IP").Value = TextBoxPLCIp.Text
        config.AppSettings.Settings.Item("PLC_RACK").Value = TextBoxPLCRack.Text
        config.AppSettings.Settings.Item("PLC_SLOT").Value = TextBoxPLCSlot.Text
        config.AppSettings.Settings.Item("DB_COMM").Value = TextBoxDBComm.Text

        ' Modified writes only changed entries; RefreshSection makes the next AppSettings read
        ' reload the file instead of the cached values.
        config.Save(ConfigurationSaveMode.Modified)
        ConfigurationManager.RefreshSection("appSettings")

        ' Cancel does nothing, so the dialog stays open. Under Mono the quit that Restart posts ends
        ' this dialog's loop rather than the main one, so End stops the old process.
        Select Case MsgBox("Configurazione Salvata, Riavviare L'Applicazione?", MsgBoxStyle.YesNoCancel, "Riavvia")
            Case vbYes : Form1.CloseProcess() : Application.Restart() : End
            Case vbNo : Me.Close()
        End Select

    End Sub

End Class
