' Keeps a supervisor window in step with an S7 PLC through the Snap7 client. Form1_Load starts a
' refresh thread and then connects; each successful connect starts a reader thread that, every 500
' ms, asks for the CPU status and either reads one flag byte plus a 256-byte block into FromPLCM30
' or calls Connect again. The refresh thread, once a second, hands SubUpdateForm to the UI thread,
' which turns the status, the flag and the decoded codes into label texts, colours and pictures.
' Plcstatus, FromPLCAttPalletM30 and FromPLCM30 are shared between these threads, and semthread
' guards the reads and writes of the data. Closing the window is refused except through the Chiudi
' menu, which stops both threads and disconnects before the application exits.
Imports Snap7
Imports System.Threading
Imports System.Configuration

''' <summary>
''' The instance is touched by three threads: the UI thread (events, PLC_Connect, PLC_Disconnect,
''' the body of SubUpdateForm), the refresh thread (MainProcess) and the reader thread (PLCrw).
''' </summary>
Public Class Form1


    ''' <summary>
    ''' Declared without As, so it is Object and each AppSettings("...") lookup below is bound at
    ''' run time; the values arrive as strings, or Nothing for a missing key.
    ''' </summary>
    Private AppSettings = ConfigurationManager.AppSettings
    Private config As System.Configuration.Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

    ''' <summary>
    ''' One client serves all threads: the reader queries status, reads and reconnects through it,
    ''' while the UI thread calls ConnectTo and Disconnect on it.
    ''' </summary>
    Private ClientS7 As S7Client
    ''' <summary>
    ''' Assigned only by a successful PLC_Connect, so it stays Nothing until the first connect
    ''' works; PLC_Disconnect and CloseProcess test for that.
    ''' </summary>
    Private ThreadPLCrw As Thread
    Private ThreadMainProcess As Thread
    ''' <summary>
    ''' Holds the delegate built on each cross-thread call of SubUpdateForm; it is replaced every
    ''' time and only passed to BeginInvoke.
    ''' </summary>
    Public UpdateForm As UpdateFormDelegate
    Private FromPLCClock1S As Boolean
    ''' <summary>
    ''' Set by the reader from bit 1 of DB 17 byte 124, under semthread; SubUpdateForm shows the
    ''' recipe data only while it is True and the CPU runs.
    ''' </summary>
    Private FromPLCAttPalletM30 As Boolean

    ''' <summary>
    ''' Written by the reader through PlcGetStatus and reset to 0 by PLC_Disconnect. SubUpdateForm
    ''' treats 8 (Snap7's run status) as OK, 4 (stop) as KO and anything else as "?".
    ''' </summary>
    Dim Plcstatus As Integer
    ''' <summary>
    ''' Lock object: the reader holds it while it decodes a read, and SubUpdateForm holds it while
    ''' it displays, so the screen never mixes fields from two different reads.
    ''' </summary>
    Dim semthread As New Object

    ''' <summary>
    ''' One decoded copy of the 256-byte block. The DP and PR groups share a layout shifted by 66
    ''' bytes, e.g. DPNRicetta at 22 and PRNRicetta at 88, DPFiltroMY21 at 86 and PRFiltroMY21 at
    ''' 152.
    ''' </summary>
    Private Structure StructFromPLCM30
        Dim NPallet As Integer
        Dim Svuotalinea As Boolean
        Dim DPNRicetta As Integer
        Dim DPGuida As Integer
        Dim DPTipoavvitatura As Integer
        Dim DPPrisma As Integer
        Dim DPPcb As String
        Dim DPMostrina As String
        Dim DPBriglia As String
        Dim DPFiltroluce As Integer
        Dim DPFiltroMY21 As Integer
        Dim PRNRicetta As Integer
        Dim PRGuida As Integer
        Dim PRTipoavvitatura As Integer
        Dim PRPrisma As Integer
        Dim PRPcb As String
        Dim PRMostrina As String
        Dim PRBriglia As String
        Dim PRFiltroluce As Integer
        Dim PRFiltroMY21 As Integer
        ''' <summary>
        ''' These three strings sit 32 bytes apart in the block (154, 186, 218), against 18 bytes
        ''' for the DP and PR strings, so they can carry longer texts.
        ''' </summary>
        Dim CLPcb As String
        Dim CLBriglia As String
        Dim CLMostrina As String
        ''' <summary>
        ''' From here on, the fields are single bits, mostly good/reject pairs; SubUpdateForm judges
        ''' each pair together rather than each bit alone.
        ''' </summary>
        Dim RSM10Buono As Boolean
        Dim RSM10Scarto As Boolean
        Dim RSA15aAvv1Buono As Boolean
        Dim RSA15aAvv1Scarto As Boolean
        Dim RSA15aAvv2Buono As Boolean
        Dim RSA15aAvv2Scarto As Boolean
        Dim RSA15aAvv3Buono As Boolean
        Dim RSA15aAvv3Scarto As Boolean
        Dim RSA15aAvv4Buono As Boolean
        Dim RSA15aAvv4Scarto As Boolean
        Dim RSA15aAvv5Buono As Boolean
        Dim RSA15aAvv5Scarto As Boolean
        Dim RSA15aAvv6Buono As Boolean
        Dim RSA15aAvv6Scarto As Boolean
        Dim CKA15bVitibuono As Boolean
        Dim CKA15bVitiscarto As Boolean
        Dim BWA15bBuono As Boolean
        Dim BWA15bScarto As Boolean
        Dim RSM20Buono As Boolean
        Dim RSM20Scarto As Boolean
        Dim MLA25aBuono As Boolean
        Dim MLA25aScarto As Boolean
        Dim BWA25bBuono As Boolean
        Dim BWA25bScarto As Boolean
        Dim RSM30Buono As Boolean
        Dim RSM30Scarto As Boolean
        Dim IXM30Attiva As Boolean
        Dim IVM30Attiva As Boolean
        Dim BCM30MostrinaAttiva As Boolean
        Dim BCM30BrigliaAttiva As Boolean
        Dim BCM30PcbAttiva As Boolean
        Dim RSA35Avv1Buono As Boolean
        Dim RSA35Avv1Scarto As Boolean
        Dim RSA35Avv2Buono As Boolean
        Dim RSA35Avv2Scarto As Boolean
        Dim RSA35Avv3Buono As Boolean
        Dim RSA35Avv3Scarto As Boolean
        Dim RSA35Avv4Buono As Boolean
        Dim RSA35Avv4Scarto As Boolean
        Dim RSA35Avv5Buono As Boolean
        Dim RSA35Avv5Scarto As Boolean
        Dim RSA35Avv6Buono As Boolean
        Dim RSA35Avv6Scarto As Boolean
    End Structure

    ''' <summary>
    ''' New on a structure gives zeros, False and Nothing strings, which are the values the screen
    ''' would decode if it drew before the first read.
    ''' </summary>
    Private FromPLCM30 As New StructFromPLCM30

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' ClientS7 is created here so that it already exists when Form1_Load calls PLC_Connect.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere il codice di inizializzazione dopo la chiamata InitializeComponent
        ClientS7 = New Snap7.S7Client

        ' IntPtr.Size is 4 bytes in a 32-bit process and 8 in a 64-bit one, so the title states
        ' the bitness the program is running in.
        If (IntPtr.Size = 4) Then
            Me.Text = Me.Text + " - Esecuzione Codice a 32 bit"
        Else
            Me.Text = Me.Text + " - Esecuzione Codice a 64 bit"
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Reader loop for the thread started by PLC_Connect. It has no exit condition and ends only
    ''' when PLC_Disconnect or CloseProcess aborts it, or when the DB number cannot be read.
    ''' </summary>
    Public Sub PLCrw()
        ' Buffer(256) declares indices 0 to 256, so it has 257 bytes; the read fills 0 to 255 and
        ' the highest index decoded is 255.
        Dim Buffer(256) As Byte
        Dim ReadClock(1) As Byte
        Dim AttPal(1) As Byte
        Dim DB_Comm As Integer

        Try
            ' The DB number is taken once, when the thread starts. A value that cannot be
            ' converted to Integer raises an error, which is shown from this worker thread before
            ' the thread ends, so nothing is polled while the connection stays open.
            DB_Comm = AppSettings("DB_COMM")
        Catch ex As System.Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        Do

            ' The status query runs outside the lock; the reads just below are done only when it
            ' reports 8.
            ClientS7.PlcGetStatus(Plcstatus)

            SyncLock semthread

                ' Any status other than 8, including one left by a failed query, sends the loop to
                ' Connect instead of reading, so the data from the last good read stays in the
                ' structure.
                If (Plcstatus = 8) Then
                    ' Reads one byte at offset 124 of DB 17 and keeps only bit 1: a byte value of
                    ' 2 (binary 00000010) gives True, while 1 gives False.
                    ClientS7.DBRead(17, 124, 1, AttPal)
                    FromPLCAttPalletM30 = S7.GetBitAt(AttPal, 0, 1)

                    ' &H600 is 1536, so buffer index i is DB byte 1536 + i; for example, the flag
                    ' byte at index 250 is DB byte 1786.
                    ClientS7.DBRead(DB_Comm, &H600, 256, Buffer) 'READ DA PLC
                    ' GetIntAt takes two bytes in S7 (big-endian) order as a signed 16-bit value:
                    ' bytes 00 2A give 42.
                    FromPLCM30.NPallet = S7.GetIntAt(Buffer, 0)
                    FromPLCM30.Svuotalinea = S7.GetBitAt(Buffer, 20, 0)
                    FromPLCM30.DPNRicetta = S7.GetIntAt(Buffer, 22)
                    FromPLCM30.DPGuida = S7.GetIntAt(Buffer, 24)
                    FromPLCM30.DPTipoavvitatura = S7.GetIntAt(Buffer, 26)
                    FromPLCM30.DPPrisma = S7.GetIntAt(Buffer, 28)
                    ' GetStringAt reads an S7 string: a byte for the maximum length, a byte for
                    ' the current length, then the characters. The 18-byte step between 30, 48 and
                    ' 66 leaves 2 header bytes and 16 characters.
                    FromPLCM30.DPPcb = S7.GetStringAt(Buffer, 30)
                    FromPLCM30.DPMostrina = S7.GetStringAt(Buffer, 48)
                    FromPLCM30.DPBriglia = S7.GetStringAt(Buffer, 66)
                    FromPLCM30.DPFiltroluce = S7.GetIntAt(Buffer, 84)
                    FromPLCM30.DPFiltroMY21 = S7.GetIntAt(Buffer, 86)
                    FromPLCM30.PRNRicetta = S7.GetIntAt(Buffer, 88)
                    FromPLCM30.PRGuida = S7.GetIntAt(Buffer, 90)
                    FromPLCM30.PRTipoavvitatura = S7.GetIntAt(Buffer, 92)

                    FromPLCM30.PRPrisma = S7.GetIntAt(Buffer, 94)
                    FromPLCM30.PRPcb = S7.GetStringAt(Buffer, 96)
                    FromPLCM30.PRMostrina = S7.GetStringAt(Buffer, 114)
                    FromPLCM30.PRBriglia = S7.GetStringAt(Buffer, 132)
                    FromPLCM30.PRFiltroluce = S7.GetIntAt(Buffer, 150)
                    FromPLCM30.PRFiltroMY21 = S7.GetIntAt(Buffer, 152)
                    FromPLCM30.CLPcb = S7.GetStringAt(Buffer, 154)
                    FromPLCM30.CLBriglia = S7.GetStringAt(Buffer, 186)
                    FromPLCM30.CLMostrina = S7.GetStringAt(Buffer, 218)
                    ' The 43 flags are packed bit by bit, starting at byte 250 bit 0 and ending at
                    ' byte 255 bit 2, in the same order as the structure fields.
                    FromPLCM30.RSM10Buono = S7.GetBitAt(Buffer, 250, 0)
                    FromPLCM30.RSM10Scarto = S7.GetBitAt(Buffer, 250, 1)
                    FromPLCM30.RSA15aAvv1Buono = S7.GetBitAt(Buffer, 250, 2)
                    FromPLCM30.RSA15aAvv1Scarto = S7.GetBitAt(Buffer, 250, 3)
                    FromPLCM30.RSA15aAvv2Buono = S7.GetBitAt(Buffer, 250, 4)
                    FromPLCM30.RSA15aAvv2Scarto = S7.GetBitAt(Buffer, 250, 5)
                    FromPLCM30.RSA15aAvv3Buono = S7.GetBitAt(Buffer, 250, 6)
                    FromPLCM30.RSA15aAvv3Scarto = S7.GetBitAt(Buffer, 250, 7)
                    FromPLCM30.RSA15aAvv4Buono = S7.GetBitAt(Buffer, 251, 0)
                    FromPLCM30.RSA15aAvv4Scarto = S7.GetBitAt(Buffer, 251, 1)
                    FromPLCM30.RSA15aAvv5Buono = S7.GetBitAt(Buffer, 251, 2)
                    FromPLCM30.RSA15aAvv5Scarto = S7.GetBitAt(Buffer, 251, 3)
                    FromPLCM30.RSA15aAvv6Buono = S7.GetBitAt(Buffer, 251, 4)
                    FromPLCM30.RSA15aAvv6Scarto = S7.GetBitAt(Buffer, 251, 5)
                    FromPLCM30.CKA15bVitibuono = S7.GetBitAt(Buffer, 251, 6)
                    FromPLCM30.CKA15bVitiscarto = S7.GetBitAt(Buffer, 251, 7)
                    FromPLCM30.BWA15bBuono = S7.GetBitAt(Buffer, 252, 0)
                    FromPLCM30.BWA15bScarto = S7.GetBitAt(Buffer, 252, 1)
                    FromPLCM30.RSM20Buono = S7.GetBitAt(Buffer, 252, 2)
                    FromPLCM30.RSM20Scarto = S7.GetBitAt(Buffer, 252, 3)
                    FromPLCM30.MLA25aBuono = S7.GetBitAt(Buffer, 252, 4)
                    FromPLCM30.MLA25aScarto = S7.GetBitAt(Buffer, 252, 5)
                    FromPLCM30.BWA25bBuono = S7.GetBitAt(Buffer, 252, 6)
                    FromPLCM30.BWA25bScarto = S7.GetBitAt(Buffer, 252, 7)
                    FromPLCM30.RSM30Buono = S7.GetBitAt(Buffer, 253, 0)
                    FromPLCM30.RSM30Scarto = S7.GetBitAt(Buffer, 253, 1)
                    FromPLCM30.IXM30Attiva = S7.GetBitAt(Buffer, 253, 2)
                    FromPLCM30.IVM30Attiva = S7.GetBitAt(Buffer, 253, 3)
                    FromPLCM30.BCM30MostrinaAttiva = S7.GetBitAt(Buffer, 253, 4)
                    FromPLCM30.BCM30BrigliaAttiva = S7.GetBitAt(Buffer, 253, 5)
                    FromPLCM30.BCM30PcbAttiva = S7.GetBitAt(Buffer, 253, 6)
                    ' This pair crosses a byte boundary: the good bit is byte 253 bit 7 and the
                    ' reject bit is byte 254 bit 0.
                    FromPLCM30.RSA35Avv1Buono = S7.GetBitAt(Buffer, 253, 7)
                    FromPLCM30.RSA35Avv1Scarto = S7.GetBitAt(Buffer, 254, 0)
                    FromPLCM30.RSA35Avv2Buono = S7.GetBitAt(Buffer, 254, 1)
                    FromPLCM30.RSA35Avv2Scarto = S7.GetBitAt(Buffer, 254, 2)
                    FromPLCM30.RSA35Avv3Buono = S7.GetBitAt(Buffer, 254, 3)
                    FromPLCM30.RSA35Avv3Scarto = S7.GetBitAt(Buffer, 254, 4)
                    FromPLCM30.RSA35Avv4Buono = S7.GetBitAt(Buffer, 254, 5)
                    FromPLCM30.RSA35Avv4Scarto = S7.GetBitAt(Buffer, 254, 6)
                    FromPLCM30.RSA35Avv5Buono = S7.GetBitAt(Buffer, 254, 7)
                    FromPLCM30.RSA35Avv5Scarto = S7.GetBitAt(Buffer, 255, 0)
                    FromPLCM30.RSA35Avv6Buono = S7.GetBitAt(Buffer, 255, 1)
                    FromPLCM30.RSA35Avv6Scarto = S7.GetBitAt(Buffer, 255, 2)
                Else
                    ' Connect with no arguments reuses the address, rack and slot that were given
                    ' to ConnectTo in PLC_Connect.
                    ClientS7.Connect()
                End If
            End SyncLock
            ' The pause applies after a read and after a reconnect attempt alike, so a lost PLC is
            ' retried about twice a second plus the time Connect takes.
            Thread.Sleep(500)
        Loop
    End Sub

    ''' <summary>
    ''' Body of the refresh thread that Form1_Load starts; it only schedules SubUpdateForm and does
    ''' no PLC work itself.
    ''' </summary>
    Public Sub MainProcess()

        ' The loop never ends on its own; CloseProcess stops it with Abort.
        Do     'Finchè non chiudo

            SubUpdateForm()

            ' With reads every 500 ms and refreshes every 1000 ms, what is shown can be about 1.5
            ' s older than the PLC data.
            Thread.Sleep(1000)

        Loop

    End Sub


    ''' <summary>
    ''' Stops both worker threads and releases the PLC connection, so that the Application.Exit
    ''' which ChiudiToolStripMenuItem_Click calls next can end the process.
    ''' </summary>
    Public Sub CloseProcess()

        ' ThreadMainProcess is always set in Form1_Load, so it is aborted without a check.
        ' ThreadPLCrw stays Nothing when no connect has ever succeeded.
        ThreadMainProcess.Abort()

        If Not (ThreadPLCrw Is Nothing) Then
            ThreadPLCrw.Abort()
        End If

        ' An error from Disconnect is only shown; the handler below is still removed, so the exit
        ' that follows goes ahead.
        Try
            ClientS7.Disconnect()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Mono raises Closing from Application.Exit too (.NET Framework does not), so the exit that
        ' follows must not be cancelled.
        RemoveHandler MyBase.Closing, AddressOf form1_Closing

    End Sub

    ''' <summary>
    ''' While this handler is attached, every close request is cancelled, so the window's close box
    ''' leaves the form open; CloseProcess detaches it before the exit.
    ''' </summary>
    Private Sub form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' The only path shown that closes the application: it asks for confirmation, then calls
    ''' CloseProcess and Application.Exit.
    ''' </summary>
    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click

        ' A Yes/No/Cancel box is used, but No and Cancel both take the same branch and return.
        Dim result As MsgBoxResult = MsgBox("Sei Sicuro Di Volere Chiudere L'Applicazione?", MsgBoxStyle.YesNoCancel, "Chiusura Applicazione")

        If result = MsgBoxResult.Yes Then

            ' CloseProcess runs first because both workers are foreground threads (the default for
            ' new Thread), and a running foreground thread would keep the process alive after
            ' Exit.
            CloseProcess()
            Application.Exit()
        Else
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Opens the settings form modally, using its default instance.
    ''' </summary>
    Private Sub SettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingToolStripMenuItem.Click

        ' DB_COMM is read only when a reader thread starts, while PLC_IP, PLC_RACK and PLC_SLOT
        ' are read on each PLC_Connect; a changed DB number therefore applies only to a reader
        ' started later.
        FormSetting.ShowDialog()

    End Sub

    ''' <summary>
    ''' Connects with the configured address, rack and slot, and on success starts the reader
    ''' thread; it runs on the UI thread, from Form1_Load and from the Connetti menu.
    ''' </summary>
    Public Sub PLC_Connect() 'Connessione Al PLC

        Dim PLC_Rack As Integer
        Dim PLC_Slot As Integer
        Dim ConnStatus As Integer

        ' Convert.ToInt32 turns a missing key (Nothing) into 0, but text that is not a number
        ' throws a FormatException out of this method.
        PLC_Rack = Convert.ToInt32(AppSettings("PLC_RACK"))
        PLC_Slot = Convert.ToInt32(AppSettings("PLC_SLOT"))

        ' ConnectTo returns an error code, and Snap7 turns that code into text below.
        ConnStatus = ClientS7.ConnectTo(AppSettings("PLC_IP"), PLC_Rack, PLC_Slot)

        ' Success is detected by the error text reading exactly "OK".
        If ClientS7.ErrorText(ConnStatus) = "OK" Then
            'Connesso

            ConnettiToolStripMenuItem.Enabled = False
            ' Disabling Connetti after success keeps the menu from starting a second reader thread
            ' on top of this one.
            DisconnettiToolStripMenuItem.Enabled = True
            LabelPLCStConn.Text = "OK"
            LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)

            ' Each successful connect creates a new thread and overwrites the field; the earlier
            ' reader, if any, is not stopped here.
            ThreadPLCrw = New Thread(AddressOf PLCrw)
            ThreadPLCrw.Start()

        Else
            'Non Connesso
            ConnettiToolStripMenuItem.Enabled = True
            DisconnettiToolStripMenuItem.Enabled = False
            LabelPLCStConn.Text = "KO"
            LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)

            ' On failure, no reader starts and the label stays "KO" until the next refresh; status
            ' 0 then shows "?".
            MsgBox(ClientS7.ErrorText(ConnStatus))

        End If

    End Sub

    ''' <summary>
    ''' The reader thread is stopped before Disconnect, so that it neither uses the client at the
    ''' same time nor connects it again.
    ''' </summary>
    Public Sub PLC_Disconnect() 'Disconnessione Al PLC
        ' Join waits until the abort has finished. Because SyncLock releases the lock on the way
        ' out, an abort inside a read does not leave semthread held for SubUpdateForm.
        If Not (ThreadPLCrw Is Nothing) Then
            ThreadPLCrw.Abort()
            ThreadPLCrw.Join()
        End If

        'Disconnettiti dal PLC
        Try
            ' If Disconnect throws, the method returns here and leaves the label and both menu
            ' items as they were.
            ClientS7.Disconnect()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The label is set to "KO" only when a reader thread exists. With no reader the status is
        ' unknown again, so the refresh stops showing the last pallet read.
        If Not (ThreadPLCrw Is Nothing) Then
            Plcstatus = 0
            LabelPLCStConn.Text = "KO"
            LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        End If

        ' Restoring the menu lets Connetti call PLC_Connect again, and that call starts a fresh
        ' reader thread.
        ConnettiToolStripMenuItem.Enabled = True
        DisconnettiToolStripMenuItem.Enabled = False

    End Sub

    ''' <summary>
    ''' The refresh thread is started before the connect attempt, so the screen keeps refreshing
    ''' even if the connect fails, and even if PLC_Connect throws.
    ''' </summary>
    Public Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ThreadMainProcess = New Thread(AddressOf MainProcess)
        ThreadMainProcess.Start()

        PLC_Connect()

    End Sub

    ''' <summary>
    ''' Parameterless delegate type, so that SubUpdateForm can be passed to BeginInvoke.
    ''' </summary>
    Public Delegate Sub UpdateFormDelegate()

    ''' <summary>
    ''' Draws the whole screen from the shared state. Called on a worker thread, it only posts
    ''' itself to the UI thread; called on the UI thread, it does the drawing.
    ''' </summary>
    Public Sub SubUpdateForm()

        If Me.InvokeRequired Then
            UpdateForm = New UpdateFormDelegate(AddressOf SubUpdateForm)
            ' BeginInvoke does not wait for the drawing, so the refresh thread goes back to sleep
            ' at once, and the drawing runs later on the UI thread.
            Me.BeginInvoke(UpdateForm)

        Else

            ' The reader holds the same lock during its two DBRead calls, so the UI thread can
            ' wait here for as long as a read takes.
            SyncLock semthread

                ' Case 0 and Case Else give the same "?"; after PLC_Disconnect sets 0, this
                ' replaces the "KO" that method wrote within a second.
                Select Case Plcstatus
                    'Mettere i vari colori del bottone
                    Case 8
                        LabelPLCStConn.Text = "OK"
                        LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                    Case 4
                        LabelPLCStConn.Text = "KO"
                        LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                    Case 0
                        LabelPLCStConn.Text = "?"
                        LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                    Case Else
                        LabelPLCStConn.Text = "?"
                        LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                End Select

                ' The detail view is filled only when the CPU runs and the pallet bit is set; each
                ' of the other cases hides the detail controls.
                If Plcstatus = 8 Then

                    ' Pallet bit clear while the PLC runs: the detail boxes are hidden and both
                    ' pictures show the transfer image, while FromPLCM30 keeps its last values.
                    If Not FromPLCAttPalletM30 Then

                        GroupBoxFifoM30.Visible = False
                        GroupBoxNPallet.Visible = False
                        GroupBoxPR.Visible = False
                        GroupBoxDP.Visible = False
                        PictureBoxMostrina.Visible = False
                        PictureBoxPR.Image = My.Resources.Resources.Trasferimento
                        PictureBoxDP.Image = My.Resources.Resources.Trasferimento
                        LabelLStDpSx.Visible = False
                        LabelLStDpDx.Visible = False
                        LabelLStDpPcb.Visible = False
                        LabelLStPrSx.Visible = False
                        LabelLStPrDx.Visible = False
                        LabelLStPrPcb.Visible = False
                        LabelStDescMostrina.Visible = False

                    Else

                        GroupBoxFifoM30.Visible = True
                        GroupBoxNPallet.Visible = True
                        GroupBoxPR.Visible = True
                        GroupBoxDP.Visible = True
                        PictureBoxMostrina.Visible = True
                        PictureBoxPR.Image = My.Resources.Resources.Supp_Interno
                        PictureBoxDP.Image = My.Resources.Resources.Supp_Esterno
                        LabelLStDpSx.Visible = True
                        LabelLStDpDx.Visible = True
                        LabelLStDpPcb.Visible = True
                        LabelLStPrSx.Visible = True
                        LabelLStPrDx.Visible = True
                        LabelLStPrPcb.Visible = True
                        LabelStDescMostrina.Visible = True

                        ' The integer is turned into text by implicit conversion; the recipe
                        ' description label is then cleared.
                        LabelDPStNRicetta.Text = FromPLCM30.DPNRicetta
                        LabelDPStDRicetta.Text = ""

                        ' Codes 10 and 20 get names; any other code shows the number followed by
                        ' "Nessuna Descrizione", e.g. 15 shows "15 Nessuna Descrizione".
                        Select Case FromPLCM30.DPGuida
                            Case 10
                                LabelDPStGuida.Text = "SINISTRA"
                            Case 20
                                LabelDPStGuida.Text = "DESTRA"
                            Case Else
                                LabelDPStGuida.Text = FromPLCM30.DPGuida & " " & "Nessuna Descrizione"
                        End Select

                        ' Codes 1 to 4 map to the four screw-type texts; 0, which a zeroed block
                        ' would give, falls to "0 Nessuna Descrizione".
                        Select Case FromPLCM30.DPTipoavvitatura
                            Case 1
                                LabelDPStAvvitatura.Text = "4 Avvitature Lucida"
                            Case 2
                                LabelDPStAvvitatura.Text = "4 Avvitature Opaca"
                            Case 3
                                LabelDPStAvvitatura.Text = "6 Avvitature Lucida"
                            Case 4
                                LabelDPStAvvitatura.Text = "6 Avvitature Opaca"
                            Case Else
                                LabelDPStAvvitatura.Text = FromPLCM30.DPTipoavvitatura & " " & "Nessuna Descrizione"
                        End Select

                        ' Codes 10 and 20 are shown as fixed part codes; other values fall back to
                        ' the number with "Nessuna Descrizione".
                        Select Case FromPLCM30.DPPrisma
                            Case 10
                                LabelDPStPrisma.Text = "168345200"
                            Case 20
                                LabelDPStPrisma.Text = "MR146431-6320"
                            Case Else
                                LabelDPStPrisma.Text = FromPLCM30.DPPrisma & " " & "Nessuna Descrizione"
                        End Select

                        LabelDPStPcb.Text = FromPLCM30.DPPcb
                        LabelDPStMostrina.Text = FromPLCM30.DPMostrina
                        LabelDPStBriglia.Text = FromPLCM30.DPBriglia

                        ' This light-filter code has three known values, 10, 20 and 30, and the
                        ' same code chooses the trim picture further down.
                        Select Case FromPLCM30.DPFiltroluce
                            Case 10
                                LabelDPStFiltrolucemostrina.Text = "ASSENTE"
                            Case 20
                                LabelDPStFiltrolucemostrina.Text = "5Q8440400"
                            Case 30
                                LabelDPStFiltrolucemostrina.Text = "MR146431-6420"
                            Case Else
                                LabelDPStFiltrolucemostrina.Text = FromPLCM30.DPFiltroluce & " " & "Nessuna Descrizione"
                        End Select

                        ' Codes 10 and 30 both display "ASSENTE", so the label alone does not tell
                        ' those two codes apart.
                        Select Case FromPLCM30.DPFiltroMY21
                            Case 10
                                LabelDPStFiltromy21.Text = "ASSENTE"
                            Case 20
                                LabelDPStFiltromy21.Text = "AMBRA"
                            Case 30
                                LabelDPStFiltromy21.Text = "ASSENTE"
                            Case Else
                                LabelDPStFiltromy21.Text = FromPLCM30.DPFiltroMY21 & " " & "Nessuna Descrizione"
                        End Select

                        'PRELEVATO
                        LabelPRStNRicetta.Text = FromPLCM30.PRNRicetta
                        ' The PR block repeats the DP decoding field for field, with the same code
                        ' tables.
                        LabelPRStDRicetta.Text = ""

                        Select Case FromPLCM30.PRGuida
                            Case 10
                                LabelPRStGuida.Text = "SINISTRA"
                            Case 20
                                LabelPRStGuida.Text = "DESTRA"
                            Case Else
                                LabelPRStGuida.Text = FromPLCM30.PRGuida & " " & "Nessuna Descrizione"
                        End Select

                        Select Case FromPLCM30.PRTipoavvitatura
                            Case 1
                                LabelPRStAvvitatura.Text = "4 Avvitature Lucida"
                            Case 2
                                LabelPRStAvvitatura.Text = "4 Avvitature Opaca"
                            Case 3
                                LabelPRStAvvitatura.Text = "6 Avvitature Lucida"
                            Case 4
                                LabelPRStAvvitatura.Text = "6 Avvitature Opaca"
                            Case Else
                                LabelPRStAvvitatura.Text = FromPLCM30.PRTipoavvitatura & " " & "Nessuna Descrizione"
                        End Select

                        Select Case FromPLCM30.PRPrisma
                            Case 10
                                LabelPRStPrisma.Text = "168345200"
                            Case 20
                                LabelPRStPrisma.Text = "MR146431-6320"
                            Case Else
                                LabelPRStPrisma.Text = FromPLCM30.PRPrisma & " " & "Nessuna Descrizione"
                        End Select

                        LabelPRStPcb.Text = FromPLCM30.PRPcb
                        LabelPRStMostrina.Text = FromPLCM30.PRMostrina
                        LabelPRStBriglia.Text = FromPLCM30.PRBriglia

                        Select Case FromPLCM30.PRFiltroluce
                            Case 10
                                LabelPRStFiltrolucemostrina.Text = "ASSENTE"
                            Case 20
                                LabelPRStFiltrolucemostrina.Text = "5Q8440400"
                            Case 30
                                LabelPRStFiltrolucemostrina.Text = "MR146431-6420"
                            Case Else
                                LabelPRStFiltrolucemostrina.Text = FromPLCM30.PRFiltroluce & " " & "Nessuna Descrizione"
                        End Select

                        Select Case FromPLCM30.PRFiltroMY21
                            Case 10
                                LabelPRStFiltromy21.Text = "ASSENTE"
                            Case 20
                                LabelPRStFiltromy21.Text = "AMBRA"
                            Case 30
                                LabelPRStFiltromy21.Text = "ASSENTE"
                            Case Else
                                LabelPRStFiltromy21.Text = FromPLCM30.PRFiltroMY21 & " " & "Nessuna Descrizione"
                        End Select

                        'Numero Pallet
                        LabelStPallet.Text = FromPLCM30.NPallet

                        ' A pair showing good only gives green "OK", and reject only gives red
                        ' "KO". Both bits set, or neither set, gives yellow "/", e.g. Buono=True
                        ' and Scarto=True.
                        If FromPLCM30.RSM10Buono And Not FromPLCM30.RSM10Scarto Then


                            LabelFStM10Res.Text = "OK"
                            LabelFStM10Res.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSM10Buono And FromPLCM30.RSM10Scarto Then
                            LabelFStM10Res.Text = "KO"
                            LabelFStM10Res.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStM10Res.Text = "/"
                            LabelFStM10Res.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        ' The six A15a screw labels and the two A15b labels follow the same pair
                        ' rule, but only their colour changes; their text is left as it is.
                        If FromPLCM30.RSA15aAvv1Buono And Not FromPLCM30.RSA15aAvv1Scarto Then
                            LabelFStA15aAvv1.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSA15aAvv1Buono And FromPLCM30.RSA15aAvv1Scarto Then
                            LabelFStA15aAvv1.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15aAvv1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.RSA15aAvv2Buono And Not FromPLCM30.RSA15aAvv2Scarto Then
                            LabelFStA15aAvv2.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSA15aAvv2Buono And FromPLCM30.RSA15aAvv2Scarto Then
                            LabelFStA15aAvv2.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15aAvv2.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.RSA15aAvv3Buono And Not FromPLCM30.RSA15aAvv3Scarto Then
                            LabelFStA15aAvv3.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSA15aAvv3Buono And FromPLCM30.RSA15aAvv3Scarto Then
                            LabelFStA15aAvv3.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15aAvv3.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.RSA15aAvv4Buono And Not FromPLCM30.RSA15aAvv4Scarto Then
                            LabelFStA15aAvv4.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSA15aAvv4Buono And FromPLCM30.RSA15aAvv4Scarto Then
                            LabelFStA15aAvv4.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15aAvv4.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.RSA15aAvv5Buono And Not FromPLCM30.RSA15aAvv5Scarto Then
                            LabelFStA15aAvv5.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSA15aAvv5Buono And FromPLCM30.RSA15aAvv5Scarto Then
                            LabelFStA15aAvv5.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15aAvv5.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.RSA15aAvv6Buono And Not FromPLCM30.RSA15aAvv6Scarto Then
                            LabelFStA15aAvv6.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSA15aAvv6Buono And FromPLCM30.RSA15aAvv6Scarto Then
                            LabelFStA15aAvv6.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15aAvv6.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.CKA15bVitibuono And Not FromPLCM30.CKA15bVitiscarto Then
                            LabelFStA15bCkV.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.CKA15bVitibuono And FromPLCM30.CKA15bVitiscarto Then
                            LabelFStA15bCkV.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15bCkV.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.BWA15bBuono And Not FromPLCM30.BWA15bScarto Then
                            LabelFStA15bCkB.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.BWA15bBuono And FromPLCM30.BWA15bScarto Then
                            LabelFStA15bCkB.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA15bCkB.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.RSM20Buono And Not FromPLCM30.RSM20Scarto Then
                            LabelFStM20Res.Text = "OK"
                            LabelFStM20Res.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.RSM20Buono And FromPLCM30.RSM20Scarto Then
                            LabelFStM20Res.Text = "KO"
                            LabelFStM20Res.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStM20Res.Text = "/"
                            LabelFStM20Res.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.MLA25aBuono And Not FromPLCM30.MLA25aScarto Then
                            LabelFStA25aRes.Text = "OK"
                            LabelFStA25aRes.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.MLA25aBuono And FromPLCM30.MLA25aScarto Then
                            LabelFStA25aRes.Text = "KO"
                            LabelFStA25aRes.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA25aRes.Text = "/"
                            LabelFStA25aRes.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        If FromPLCM30.BWA25bBuono And Not FromPLCM30.BWA25bScarto Then
                            LabelFStA25bRes.Text = "OK"
                            LabelFStA25bRes.BackColor = System.Drawing.Color.FromArgb(128, 255, 128)
                        ElseIf Not FromPLCM30.BWA25bBuono And FromPLCM30.BWA25bScarto Then
                            LabelFStA25bRes.Text = "KO"
                            LabelFStA25bRes.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
                        Else
                            LabelFStA25bRes.Text = "/"
                            LabelFStA25bRes.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                        End If

                        ' The strap code selects both left and right labels together: one known
                        ' code shows orange "LAMP", another blue "LED", and any other string,
                        ' empty included, shows white "/".
                        Select Case FromPLCM30.PRBriglia
                            Case "A72000500"
                                LabelLStPrSx.Text = "LAMP"
                                LabelLStPrDx.Text = "LAMP"
                                LabelLStPrSx.BackColor = System.Drawing.Color.Orange
                                LabelLStPrDx.BackColor = System.Drawing.Color.Orange
                            Case "MR246510-0820"
                                LabelLStPrSx.Text = "LED"
                                LabelLStPrDx.Text = "LED"
                                LabelLStPrSx.BackColor = System.Drawing.Color.Blue
                                LabelLStPrDx.BackColor = System.Drawing.Color.Blue
                            Case Else
                                LabelLStPrSx.Text = "/"
                                LabelLStPrDx.Text = "/"
                                LabelLStPrSx.BackColor = System.Drawing.Color.White
                                LabelLStPrDx.BackColor = System.Drawing.Color.White
                        End Select

                        Select Case FromPLCM30.DPBriglia
                            Case "A72000500"
                                LabelLStDpSx.Text = "LAMP"
                                LabelLStDpDx.Text = "LAMP"
                                LabelLStDpSx.BackColor = System.Drawing.Color.Orange
                                LabelLStDpDx.BackColor = System.Drawing.Color.Orange
                            Case "MR246510-0820"
                                LabelLStDpSx.Text = "LED"
                                LabelLStDpDx.Text = "LED"
                                LabelLStDpSx.BackColor = System.Drawing.Color.Blue
                                LabelLStDpDx.BackColor = System.Drawing.Color.Blue
                            Case Else
                                LabelLStDpSx.Text = "/"
                                LabelLStDpDx.Text = "/"
                                LabelLStDpSx.BackColor = System.Drawing.Color.White
                                LabelLStDpDx.BackColor = System.Drawing.Color.White
                        End Select

                        ' Each PCB label is coloured by its own side's PCB code, with the same
                        ' LAMP, LED and "/" scheme as the straps.
                        Select Case FromPLCM30.DPPcb
                            Case "A42301100"
                                LabelLStDpPcb.Text = "LAMP"
                                LabelLStDpPcb.BackColor = System.Drawing.Color.Orange
                            Case "MR146450-2980"
                                LabelLStDpPcb.Text = "LED"
                                LabelLStDpPcb.BackColor = System.Drawing.Color.Blue
                            Case Else
                                LabelLStDpPcb.Text = "/"
                                LabelLStDpPcb.BackColor = System.Drawing.Color.White
                        End Select


                        Select Case FromPLCM30.PRPcb
                            Case "A42301100"
                                LabelLStPrPcb.Text = "LAMP"
                                LabelLStPrPcb.BackColor = System.Drawing.Color.Orange
                            Case "MR146450-2980"
                                LabelLStPrPcb.Text = "LED"
                                LabelLStPrPcb.BackColor = System.Drawing.Color.Blue
                            Case Else
                                LabelLStPrPcb.Text = "/"
                                LabelLStPrPcb.BackColor = System.Drawing.Color.White
                        End Select

                        ' This block runs after the earlier assignments and overrides
                        ' PictureBoxDP.Image and LabelLStDpPcb.Visible, so it must stay last for
                        ' the trim choice to win.
                        Select Case FromPLCM30.DPMostrina
                            Case "5Q8440600"
                                LabelStDescMostrina.Text = "LUCIDA MONT BLANK"
                                ' For this trim, the picture depends on DPFiltroluce: 30 and 20
                                ' choose different images, and any other value leaves the picture
                                ' empty.
                                If FromPLCM30.DPFiltroluce = 30 Then
                                    PictureBoxMostrina.Image = My.Resources.Resources.Mostrina_4 ' Mostrina Lucida Led
                                ElseIf FromPLCM30.DPFiltroluce = 20 Then
                                    PictureBoxMostrina.Image = My.Resources.Resources.Mostrina_1 ' Mostrina Lucida /
                                Else
                                    PictureBoxMostrina.Image = Nothing
                                End If
                                PictureBoxDP.Image = My.Resources.Resources.Supp_Esterno
                                LabelLStDpPcb.Visible = True

                            Case "5Q4745100"
                                LabelStDescMostrina.Text = "CONDIZIONATA OPACA NERA"
                                PictureBoxMostrina.Image = My.Resources.Resources.Mostrina_2 'Mostrina Condizionata In black Opaca
                                PictureBoxDP.Image = My.Resources.Resources.Supp_Esterno
                                LabelLStDpPcb.Visible = True

                            ' For this trim and the next, the DP picture shows no PCB and the DP
                            ' PCB label is hidden, even though it was shown a few lines above.
                            Case "1B6445100"
                                LabelStDescMostrina.Text = "RISCALDATA OPACA NERA"
                                PictureBoxMostrina.Image = My.Resources.Resources.Mostrina_3 'Mostrina Riscaldata In black Opaca
                                PictureBoxDP.Image = My.Resources.Resources.Esterno_no_PCB
                                LabelLStDpPcb.Visible = False

                            Case "MR146431-6290"
                                LabelStDescMostrina.Text = "RISCALDATA LUCE LED"
                                PictureBoxMostrina.Image = My.Resources.Resources.Mostrina_5
                                PictureBoxDP.Image = My.Resources.Resources.Esterno_no_PCB
                                LabelLStDpPcb.Visible = False

                            ' An unknown trim code clears the description and the picture and goes
                            ' back to the normal DP picture with its PCB label shown.
                            Case Else
                                LabelStDescMostrina.Text = ""
                                PictureBoxMostrina.Image = Nothing
                                PictureBoxDP.Image = My.Resources.Resources.Supp_Esterno
                                LabelLStDpPcb.Visible = True

                        End Select

                    End If

                Else

                    ' Status other than 8: the detail controls are hidden and both pictures show
                    ' the lost-connection image.
                    GroupBoxFifoM30.Visible = False
                    GroupBoxNPallet.Visible = False
                    GroupBoxPR.Visible = False
                    GroupBoxDP.Visible = False
                    PictureBoxMostrina.Visible = False
                    PictureBoxPR.Image = My.Resources.Resources.lostconnection
                    PictureBoxDP.Image = My.Resources.Resources.lostconnection
                    LabelLStDpSx.Visible = False
                    LabelLStDpDx.Visible = False
                    LabelLStDpPcb.Visible = False
                    LabelLStPrSx.Visible = False
                    LabelLStPrDx.Visible = False
                    LabelLStPrPcb.Visible = False
                    LabelStDescMostrina.Visible = False

                End If
            End SyncLock

        End If

    End Sub

    ''' <summary>
    ''' Shows a fixed message with the application name, version and contact lines.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        MessageBox.Show("Applicazione: Supervisor Station M30" & vbCrLf &
                        "Versione: 1.0" & vbCrLf &
                        "Sviluppatore: Mario Rossi" & vbCrLf &
                        "Email: sviluppo@supervisor.example" & vbCrLf &
                        "Cell: +39 000 0000000")
    End Sub

    ''' <summary>
    ''' The menu item is enabled only when no connection was made, or after a disconnect.
    ''' </summary>
    Private Sub ConnettiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnettiToolStripMenuItem.Click
        PLC_Connect()
    End Sub

    ''' <summary>
    ''' Lets the user pick a file and sets it as the image location of the DP picture.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' The next refresh assigns PictureBoxDP.Image in every branch, so the chosen image is
            ' replaced within about a second.
            PictureBoxDP.ImageLocation = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' The menu item is enabled only after a successful connect; PLC_Disconnect disables it again.
    ''' </summary>
    Private Sub DisconnettiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnettiToolStripMenuItem.Click
        PLC_Disconnect()
    End Sub

End Class
