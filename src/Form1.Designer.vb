<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificare nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PLCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnettiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnettiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelPLCStConn = New System.Windows.Forms.Label()
        Me.LabelPLCIndConn = New System.Windows.Forms.Label()
        Me.LabelDPStDRicetta = New System.Windows.Forms.Label()
        Me.LabelDPStNRicetta = New System.Windows.Forms.Label()
        Me.LabelDPRicetta = New System.Windows.Forms.Label()
        Me.LabelDPGuida = New System.Windows.Forms.Label()
        Me.LabelDPStGuida = New System.Windows.Forms.Label()
        Me.LabelDPAvvitatura = New System.Windows.Forms.Label()
        Me.LabelDPStAvvitatura = New System.Windows.Forms.Label()
        Me.LabelDPPrisma = New System.Windows.Forms.Label()
        Me.LabelDPStPrisma = New System.Windows.Forms.Label()
        Me.LabelDPPcb = New System.Windows.Forms.Label()
        Me.LabelDPStPcb = New System.Windows.Forms.Label()
        Me.LabelDPMostrina = New System.Windows.Forms.Label()
        Me.LabelDPStMostrina = New System.Windows.Forms.Label()
        Me.LabelDPBriglia = New System.Windows.Forms.Label()
        Me.LabelDPStBriglia = New System.Windows.Forms.Label()
        Me.LabelDPFiltrolucemostrina = New System.Windows.Forms.Label()
        Me.LabelDPStFiltrolucemostrina = New System.Windows.Forms.Label()
        Me.LabelDPFiltromy21 = New System.Windows.Forms.Label()
        Me.LabelDPStFiltromy21 = New System.Windows.Forms.Label()
        Me.GroupBoxDP = New System.Windows.Forms.GroupBox()
        Me.GroupBoxPR = New System.Windows.Forms.GroupBox()
        Me.LabelPRFiltromy21 = New System.Windows.Forms.Label()
        Me.LabelPRStFiltromy21 = New System.Windows.Forms.Label()
        Me.LabelPRStDRicetta = New System.Windows.Forms.Label()
        Me.LabelPRFiltrolucemostrina = New System.Windows.Forms.Label()
        Me.LabelPRStNRicetta = New System.Windows.Forms.Label()
        Me.LabelPRStFiltrolucemostrina = New System.Windows.Forms.Label()
        Me.LabelPRRicetta = New System.Windows.Forms.Label()
        Me.LabelPRBriglia = New System.Windows.Forms.Label()
        Me.LabelPRStGuida = New System.Windows.Forms.Label()
        Me.LabelPRStBriglia = New System.Windows.Forms.Label()
        Me.LabelPRGuida = New System.Windows.Forms.Label()
        Me.LabelPRMostrina = New System.Windows.Forms.Label()
        Me.LabelPRStAvvitatura = New System.Windows.Forms.Label()
        Me.LabelPRStMostrina = New System.Windows.Forms.Label()
        Me.LabelPRAvvitatura = New System.Windows.Forms.Label()
        Me.LabelPRPcb = New System.Windows.Forms.Label()
        Me.LabelPRStPrisma = New System.Windows.Forms.Label()
        Me.LabelPRStPcb = New System.Windows.Forms.Label()
        Me.LabelPRPrisma = New System.Windows.Forms.Label()
        Me.GroupBoxFifoM30 = New System.Windows.Forms.GroupBox()
        Me.GroupBoxFA25b = New System.Windows.Forms.GroupBox()
        Me.LabelFStA25bRes = New System.Windows.Forms.Label()
        Me.GroupBoxFA25a = New System.Windows.Forms.GroupBox()
        Me.LabelFStA25aRes = New System.Windows.Forms.Label()
        Me.GroupBoxFM10 = New System.Windows.Forms.GroupBox()
        Me.LabelFStM10Res = New System.Windows.Forms.Label()
        Me.GroupBoxFM20 = New System.Windows.Forms.GroupBox()
        Me.LabelFStM20Res = New System.Windows.Forms.Label()
        Me.GroupBoxA15a = New System.Windows.Forms.GroupBox()
        Me.LabelFStA15aAvv6 = New System.Windows.Forms.Label()
        Me.LabelFA15aAvv6 = New System.Windows.Forms.Label()
        Me.LabelFStA15aAvv5 = New System.Windows.Forms.Label()
        Me.LabelFA15aAvv5 = New System.Windows.Forms.Label()
        Me.LabelFStA15aAvv4 = New System.Windows.Forms.Label()
        Me.LabelFA15aAvv4 = New System.Windows.Forms.Label()
        Me.LabelFStA15aAvv3 = New System.Windows.Forms.Label()
        Me.LabelFA15aAvv3 = New System.Windows.Forms.Label()
        Me.LabelFStA15aAvv2 = New System.Windows.Forms.Label()
        Me.LabelFA15aAvv2 = New System.Windows.Forms.Label()
        Me.LabelFStA15aAvv1 = New System.Windows.Forms.Label()
        Me.LabelFA15aAvv1 = New System.Windows.Forms.Label()
        Me.GroupBoxA15b = New System.Windows.Forms.GroupBox()
        Me.LabelFA15bCkB = New System.Windows.Forms.Label()
        Me.LabelFStA15bCkB = New System.Windows.Forms.Label()
        Me.LabelFStA15bCkV = New System.Windows.Forms.Label()
        Me.LabelFA15bCkV = New System.Windows.Forms.Label()
        Me.GroupBoxNPallet = New System.Windows.Forms.GroupBox()
        Me.LabelStPallet = New System.Windows.Forms.Label()
        Me.LabelLStDpSx = New System.Windows.Forms.Label()
        Me.LabelLStDpDx = New System.Windows.Forms.Label()
        Me.LabelLStDpPcb = New System.Windows.Forms.Label()
        Me.LabelLStPrDx = New System.Windows.Forms.Label()
        Me.LabelLStPrSx = New System.Windows.Forms.Label()
        Me.LabelLStPrPcb = New System.Windows.Forms.Label()
        Me.LabelStDescMostrina = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBoxMostrina = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPR = New System.Windows.Forms.PictureBox()
        Me.PictureBoxDP = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxDP.SuspendLayout()
        Me.GroupBoxPR.SuspendLayout()
        Me.GroupBoxFifoM30.SuspendLayout()
        Me.GroupBoxFA25b.SuspendLayout()
        Me.GroupBoxFA25a.SuspendLayout()
        Me.GroupBoxFM10.SuspendLayout()
        Me.GroupBoxFM20.SuspendLayout()
        Me.GroupBoxA15a.SuspendLayout()
        Me.GroupBoxA15b.SuspendLayout()
        Me.GroupBoxNPallet.SuspendLayout()
        CType(Me.PictureBoxMostrina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.PLCToolStripMenuItem, Me.SettingToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChiudiToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ChiudiToolStripMenuItem
        '
        Me.ChiudiToolStripMenuItem.Name = "ChiudiToolStripMenuItem"
        Me.ChiudiToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.ChiudiToolStripMenuItem.Text = "Chiudi"
        '
        'PLCToolStripMenuItem
        '
        Me.PLCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnettiToolStripMenuItem, Me.DisconnettiToolStripMenuItem})
        Me.PLCToolStripMenuItem.Name = "PLCToolStripMenuItem"
        Me.PLCToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.PLCToolStripMenuItem.Text = "PLC"
        '
        'ConnettiToolStripMenuItem
        '
        Me.ConnettiToolStripMenuItem.Name = "ConnettiToolStripMenuItem"
        Me.ConnettiToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ConnettiToolStripMenuItem.Text = "Connetti"
        '
        'DisconnettiToolStripMenuItem
        '
        Me.DisconnettiToolStripMenuItem.Name = "DisconnettiToolStripMenuItem"
        Me.DisconnettiToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DisconnettiToolStripMenuItem.Text = "Disconnetti"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'LabelPLCStConn
        '
        Me.LabelPLCStConn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelPLCStConn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPLCStConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPLCStConn.Location = New System.Drawing.Point(203, 951)
        Me.LabelPLCStConn.Name = "LabelPLCStConn"
        Me.LabelPLCStConn.Size = New System.Drawing.Size(40, 25)
        Me.LabelPLCStConn.TabIndex = 1
        Me.LabelPLCStConn.Text = "KO"
        Me.LabelPLCStConn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPLCIndConn
        '
        Me.LabelPLCIndConn.AutoSize = True
        Me.LabelPLCIndConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPLCIndConn.Location = New System.Drawing.Point(41, 953)
        Me.LabelPLCIndConn.Name = "LabelPLCIndConn"
        Me.LabelPLCIndConn.Size = New System.Drawing.Size(156, 20)
        Me.LabelPLCIndConn.TabIndex = 3
        Me.LabelPLCIndConn.Text = "Connessione PLC:"
        '
        'LabelDPStDRicetta
        '
        Me.LabelDPStDRicetta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStDRicetta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStDRicetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStDRicetta.Location = New System.Drawing.Point(244, 29)
        Me.LabelDPStDRicetta.Name = "LabelDPStDRicetta"
        Me.LabelDPStDRicetta.Size = New System.Drawing.Size(287, 25)
        Me.LabelDPStDRicetta.TabIndex = 47
        Me.LabelDPStDRicetta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPStNRicetta
        '
        Me.LabelDPStNRicetta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStNRicetta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStNRicetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStNRicetta.Location = New System.Drawing.Point(178, 29)
        Me.LabelDPStNRicetta.Name = "LabelDPStNRicetta"
        Me.LabelDPStNRicetta.Size = New System.Drawing.Size(60, 25)
        Me.LabelDPStNRicetta.TabIndex = 48
        Me.LabelDPStNRicetta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPRicetta
        '
        Me.LabelDPRicetta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPRicetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPRicetta.Location = New System.Drawing.Point(16, 29)
        Me.LabelDPRicetta.Name = "LabelDPRicetta"
        Me.LabelDPRicetta.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPRicetta.TabIndex = 52
        Me.LabelDPRicetta.Text = "Ricetta:"
        Me.LabelDPRicetta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPGuida
        '
        Me.LabelDPGuida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPGuida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPGuida.Location = New System.Drawing.Point(16, 58)
        Me.LabelDPGuida.Name = "LabelDPGuida"
        Me.LabelDPGuida.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPGuida.TabIndex = 55
        Me.LabelDPGuida.Text = "Guida:"
        Me.LabelDPGuida.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStGuida
        '
        Me.LabelDPStGuida.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStGuida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStGuida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStGuida.Location = New System.Drawing.Point(178, 58)
        Me.LabelDPStGuida.Name = "LabelDPStGuida"
        Me.LabelDPStGuida.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStGuida.TabIndex = 53
        Me.LabelDPStGuida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPAvvitatura
        '
        Me.LabelDPAvvitatura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPAvvitatura.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPAvvitatura.Location = New System.Drawing.Point(16, 87)
        Me.LabelDPAvvitatura.Name = "LabelDPAvvitatura"
        Me.LabelDPAvvitatura.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPAvvitatura.TabIndex = 57
        Me.LabelDPAvvitatura.Text = "Avvitatura:"
        Me.LabelDPAvvitatura.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStAvvitatura
        '
        Me.LabelDPStAvvitatura.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStAvvitatura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStAvvitatura.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStAvvitatura.Location = New System.Drawing.Point(178, 87)
        Me.LabelDPStAvvitatura.Name = "LabelDPStAvvitatura"
        Me.LabelDPStAvvitatura.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStAvvitatura.TabIndex = 56
        Me.LabelDPStAvvitatura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPPrisma
        '
        Me.LabelDPPrisma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPPrisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPPrisma.Location = New System.Drawing.Point(16, 116)
        Me.LabelDPPrisma.Name = "LabelDPPrisma"
        Me.LabelDPPrisma.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPPrisma.TabIndex = 59
        Me.LabelDPPrisma.Text = "Prisma:"
        Me.LabelDPPrisma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStPrisma
        '
        Me.LabelDPStPrisma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStPrisma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStPrisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStPrisma.Location = New System.Drawing.Point(178, 116)
        Me.LabelDPStPrisma.Name = "LabelDPStPrisma"
        Me.LabelDPStPrisma.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStPrisma.TabIndex = 58
        Me.LabelDPStPrisma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPPcb
        '
        Me.LabelDPPcb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPPcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPPcb.Location = New System.Drawing.Point(20, 145)
        Me.LabelDPPcb.Name = "LabelDPPcb"
        Me.LabelDPPcb.Size = New System.Drawing.Size(152, 25)
        Me.LabelDPPcb.TabIndex = 61
        Me.LabelDPPcb.Text = "PCB:"
        Me.LabelDPPcb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStPcb
        '
        Me.LabelDPStPcb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStPcb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStPcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStPcb.Location = New System.Drawing.Point(178, 145)
        Me.LabelDPStPcb.Name = "LabelDPStPcb"
        Me.LabelDPStPcb.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStPcb.TabIndex = 60
        Me.LabelDPStPcb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPMostrina
        '
        Me.LabelDPMostrina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPMostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPMostrina.Location = New System.Drawing.Point(16, 174)
        Me.LabelDPMostrina.Name = "LabelDPMostrina"
        Me.LabelDPMostrina.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPMostrina.TabIndex = 63
        Me.LabelDPMostrina.Text = "Mostrina:"
        Me.LabelDPMostrina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStMostrina
        '
        Me.LabelDPStMostrina.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStMostrina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStMostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStMostrina.Location = New System.Drawing.Point(178, 174)
        Me.LabelDPStMostrina.Name = "LabelDPStMostrina"
        Me.LabelDPStMostrina.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStMostrina.TabIndex = 62
        Me.LabelDPStMostrina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPBriglia
        '
        Me.LabelDPBriglia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPBriglia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPBriglia.Location = New System.Drawing.Point(16, 203)
        Me.LabelDPBriglia.Name = "LabelDPBriglia"
        Me.LabelDPBriglia.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPBriglia.TabIndex = 65
        Me.LabelDPBriglia.Text = "Briglia:"
        Me.LabelDPBriglia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStBriglia
        '
        Me.LabelDPStBriglia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStBriglia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStBriglia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStBriglia.Location = New System.Drawing.Point(178, 203)
        Me.LabelDPStBriglia.Name = "LabelDPStBriglia"
        Me.LabelDPStBriglia.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStBriglia.TabIndex = 64
        Me.LabelDPStBriglia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPFiltrolucemostrina
        '
        Me.LabelDPFiltrolucemostrina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPFiltrolucemostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPFiltrolucemostrina.Location = New System.Drawing.Point(16, 232)
        Me.LabelDPFiltrolucemostrina.Name = "LabelDPFiltrolucemostrina"
        Me.LabelDPFiltrolucemostrina.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPFiltrolucemostrina.TabIndex = 67
        Me.LabelDPFiltrolucemostrina.Text = "F. Luce Mostrina:"
        Me.LabelDPFiltrolucemostrina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStFiltrolucemostrina
        '
        Me.LabelDPStFiltrolucemostrina.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStFiltrolucemostrina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStFiltrolucemostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStFiltrolucemostrina.Location = New System.Drawing.Point(178, 232)
        Me.LabelDPStFiltrolucemostrina.Name = "LabelDPStFiltrolucemostrina"
        Me.LabelDPStFiltrolucemostrina.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStFiltrolucemostrina.TabIndex = 66
        Me.LabelDPStFiltrolucemostrina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDPFiltromy21
        '
        Me.LabelDPFiltromy21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDPFiltromy21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPFiltromy21.Location = New System.Drawing.Point(16, 261)
        Me.LabelDPFiltromy21.Name = "LabelDPFiltromy21"
        Me.LabelDPFiltromy21.Size = New System.Drawing.Size(156, 25)
        Me.LabelDPFiltromy21.TabIndex = 69
        Me.LabelDPFiltromy21.Text = "Filtro MY21:"
        Me.LabelDPFiltromy21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDPStFiltromy21
        '
        Me.LabelDPStFiltromy21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelDPStFiltromy21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDPStFiltromy21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDPStFiltromy21.Location = New System.Drawing.Point(178, 261)
        Me.LabelDPStFiltromy21.Name = "LabelDPStFiltromy21"
        Me.LabelDPStFiltromy21.Size = New System.Drawing.Size(353, 25)
        Me.LabelDPStFiltromy21.TabIndex = 68
        Me.LabelDPStFiltromy21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxDP
        '
        Me.GroupBoxDP.Controls.Add(Me.LabelDPPcb)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPFiltromy21)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStFiltromy21)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStDRicetta)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPFiltrolucemostrina)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStNRicetta)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStFiltrolucemostrina)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPRicetta)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPBriglia)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStGuida)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStPcb)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStBriglia)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPGuida)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPMostrina)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStAvvitatura)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStMostrina)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPAvvitatura)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPStPrisma)
        Me.GroupBoxDP.Controls.Add(Me.LabelDPPrisma)
        Me.GroupBoxDP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxDP.Location = New System.Drawing.Point(671, 643)
        Me.GroupBoxDP.Name = "GroupBoxDP"
        Me.GroupBoxDP.Size = New System.Drawing.Size(550, 303)
        Me.GroupBoxDP.TabIndex = 70
        Me.GroupBoxDP.TabStop = False
        Me.GroupBoxDP.Text = "Da Preparare"
        '
        'GroupBoxPR
        '
        Me.GroupBoxPR.Controls.Add(Me.LabelPRFiltromy21)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStFiltromy21)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStDRicetta)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRFiltrolucemostrina)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStNRicetta)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStFiltrolucemostrina)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRRicetta)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRBriglia)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStGuida)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStBriglia)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRGuida)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRMostrina)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStAvvitatura)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStMostrina)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRAvvitatura)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRPcb)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStPrisma)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRStPcb)
        Me.GroupBoxPR.Controls.Add(Me.LabelPRPrisma)
        Me.GroupBoxPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxPR.Location = New System.Drawing.Point(45, 643)
        Me.GroupBoxPR.Name = "GroupBoxPR"
        Me.GroupBoxPR.Size = New System.Drawing.Size(550, 303)
        Me.GroupBoxPR.TabIndex = 71
        Me.GroupBoxPR.TabStop = False
        Me.GroupBoxPR.Text = "Preparato"
        '
        'LabelPRFiltromy21
        '
        Me.LabelPRFiltromy21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRFiltromy21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRFiltromy21.Location = New System.Drawing.Point(16, 261)
        Me.LabelPRFiltromy21.Name = "LabelPRFiltromy21"
        Me.LabelPRFiltromy21.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRFiltromy21.TabIndex = 69
        Me.LabelPRFiltromy21.Text = "Filtro MY21:"
        Me.LabelPRFiltromy21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRStFiltromy21
        '
        Me.LabelPRStFiltromy21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStFiltromy21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStFiltromy21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStFiltromy21.Location = New System.Drawing.Point(178, 261)
        Me.LabelPRStFiltromy21.Name = "LabelPRStFiltromy21"
        Me.LabelPRStFiltromy21.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStFiltromy21.TabIndex = 68
        Me.LabelPRStFiltromy21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRStDRicetta
        '
        Me.LabelPRStDRicetta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStDRicetta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStDRicetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStDRicetta.Location = New System.Drawing.Point(244, 29)
        Me.LabelPRStDRicetta.Name = "LabelPRStDRicetta"
        Me.LabelPRStDRicetta.Size = New System.Drawing.Size(287, 25)
        Me.LabelPRStDRicetta.TabIndex = 47
        Me.LabelPRStDRicetta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRFiltrolucemostrina
        '
        Me.LabelPRFiltrolucemostrina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRFiltrolucemostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRFiltrolucemostrina.Location = New System.Drawing.Point(16, 232)
        Me.LabelPRFiltrolucemostrina.Name = "LabelPRFiltrolucemostrina"
        Me.LabelPRFiltrolucemostrina.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRFiltrolucemostrina.TabIndex = 67
        Me.LabelPRFiltrolucemostrina.Text = "F. Luce Mostrina:"
        Me.LabelPRFiltrolucemostrina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRStNRicetta
        '
        Me.LabelPRStNRicetta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStNRicetta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStNRicetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStNRicetta.Location = New System.Drawing.Point(178, 29)
        Me.LabelPRStNRicetta.Name = "LabelPRStNRicetta"
        Me.LabelPRStNRicetta.Size = New System.Drawing.Size(60, 25)
        Me.LabelPRStNRicetta.TabIndex = 48
        Me.LabelPRStNRicetta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRStFiltrolucemostrina
        '
        Me.LabelPRStFiltrolucemostrina.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStFiltrolucemostrina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStFiltrolucemostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStFiltrolucemostrina.Location = New System.Drawing.Point(178, 232)
        Me.LabelPRStFiltrolucemostrina.Name = "LabelPRStFiltrolucemostrina"
        Me.LabelPRStFiltrolucemostrina.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStFiltrolucemostrina.TabIndex = 66
        Me.LabelPRStFiltrolucemostrina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRRicetta
        '
        Me.LabelPRRicetta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRRicetta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRRicetta.Location = New System.Drawing.Point(16, 29)
        Me.LabelPRRicetta.Name = "LabelPRRicetta"
        Me.LabelPRRicetta.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRRicetta.TabIndex = 52
        Me.LabelPRRicetta.Text = "Ricetta:"
        Me.LabelPRRicetta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRBriglia
        '
        Me.LabelPRBriglia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRBriglia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRBriglia.Location = New System.Drawing.Point(16, 203)
        Me.LabelPRBriglia.Name = "LabelPRBriglia"
        Me.LabelPRBriglia.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRBriglia.TabIndex = 65
        Me.LabelPRBriglia.Text = "Briglia:"
        Me.LabelPRBriglia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRStGuida
        '
        Me.LabelPRStGuida.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStGuida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStGuida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStGuida.Location = New System.Drawing.Point(178, 58)
        Me.LabelPRStGuida.Name = "LabelPRStGuida"
        Me.LabelPRStGuida.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStGuida.TabIndex = 53
        Me.LabelPRStGuida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRStBriglia
        '
        Me.LabelPRStBriglia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStBriglia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStBriglia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStBriglia.Location = New System.Drawing.Point(178, 203)
        Me.LabelPRStBriglia.Name = "LabelPRStBriglia"
        Me.LabelPRStBriglia.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStBriglia.TabIndex = 64
        Me.LabelPRStBriglia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRGuida
        '
        Me.LabelPRGuida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRGuida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRGuida.Location = New System.Drawing.Point(16, 58)
        Me.LabelPRGuida.Name = "LabelPRGuida"
        Me.LabelPRGuida.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRGuida.TabIndex = 55
        Me.LabelPRGuida.Text = "Guida:"
        Me.LabelPRGuida.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRMostrina
        '
        Me.LabelPRMostrina.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRMostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRMostrina.Location = New System.Drawing.Point(16, 174)
        Me.LabelPRMostrina.Name = "LabelPRMostrina"
        Me.LabelPRMostrina.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRMostrina.TabIndex = 63
        Me.LabelPRMostrina.Text = "Mostrina:"
        Me.LabelPRMostrina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRStAvvitatura
        '
        Me.LabelPRStAvvitatura.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStAvvitatura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStAvvitatura.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStAvvitatura.Location = New System.Drawing.Point(178, 87)
        Me.LabelPRStAvvitatura.Name = "LabelPRStAvvitatura"
        Me.LabelPRStAvvitatura.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStAvvitatura.TabIndex = 56
        Me.LabelPRStAvvitatura.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRStMostrina
        '
        Me.LabelPRStMostrina.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStMostrina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStMostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStMostrina.Location = New System.Drawing.Point(178, 174)
        Me.LabelPRStMostrina.Name = "LabelPRStMostrina"
        Me.LabelPRStMostrina.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStMostrina.TabIndex = 62
        Me.LabelPRStMostrina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRAvvitatura
        '
        Me.LabelPRAvvitatura.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRAvvitatura.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRAvvitatura.Location = New System.Drawing.Point(16, 87)
        Me.LabelPRAvvitatura.Name = "LabelPRAvvitatura"
        Me.LabelPRAvvitatura.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRAvvitatura.TabIndex = 57
        Me.LabelPRAvvitatura.Text = "Avvitatura:"
        Me.LabelPRAvvitatura.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRPcb
        '
        Me.LabelPRPcb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRPcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRPcb.Location = New System.Drawing.Point(16, 145)
        Me.LabelPRPcb.Name = "LabelPRPcb"
        Me.LabelPRPcb.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRPcb.TabIndex = 61
        Me.LabelPRPcb.Text = "PCB:"
        Me.LabelPRPcb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPRStPrisma
        '
        Me.LabelPRStPrisma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStPrisma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStPrisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStPrisma.Location = New System.Drawing.Point(178, 116)
        Me.LabelPRStPrisma.Name = "LabelPRStPrisma"
        Me.LabelPRStPrisma.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStPrisma.TabIndex = 58
        Me.LabelPRStPrisma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRStPcb
        '
        Me.LabelPRStPcb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPRStPcb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPRStPcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRStPcb.Location = New System.Drawing.Point(178, 145)
        Me.LabelPRStPcb.Name = "LabelPRStPcb"
        Me.LabelPRStPcb.Size = New System.Drawing.Size(353, 25)
        Me.LabelPRStPcb.TabIndex = 60
        Me.LabelPRStPcb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPRPrisma
        '
        Me.LabelPRPrisma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPRPrisma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRPrisma.Location = New System.Drawing.Point(16, 116)
        Me.LabelPRPrisma.Name = "LabelPRPrisma"
        Me.LabelPRPrisma.Size = New System.Drawing.Size(156, 25)
        Me.LabelPRPrisma.TabIndex = 59
        Me.LabelPRPrisma.Text = "Prisma:"
        Me.LabelPRPrisma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxFifoM30
        '
        Me.GroupBoxFifoM30.Controls.Add(Me.GroupBoxFA25b)
        Me.GroupBoxFifoM30.Controls.Add(Me.GroupBoxFA25a)
        Me.GroupBoxFifoM30.Controls.Add(Me.GroupBoxFM10)
        Me.GroupBoxFifoM30.Controls.Add(Me.GroupBoxFM20)
        Me.GroupBoxFifoM30.Controls.Add(Me.GroupBoxA15a)
        Me.GroupBoxFifoM30.Controls.Add(Me.GroupBoxA15b)
        Me.GroupBoxFifoM30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxFifoM30.Location = New System.Drawing.Point(12, 121)
        Me.GroupBoxFifoM30.Name = "GroupBoxFifoM30"
        Me.GroupBoxFifoM30.Size = New System.Drawing.Size(633, 112)
        Me.GroupBoxFifoM30.TabIndex = 72
        Me.GroupBoxFifoM30.TabStop = False
        Me.GroupBoxFifoM30.Text = "FIFO Stazione M30"
        '
        'GroupBoxFA25b
        '
        Me.GroupBoxFA25b.Controls.Add(Me.LabelFStA25bRes)
        Me.GroupBoxFA25b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxFA25b.Location = New System.Drawing.Point(17, 20)
        Me.GroupBoxFA25b.Name = "GroupBoxFA25b"
        Me.GroupBoxFA25b.Size = New System.Drawing.Size(71, 86)
        Me.GroupBoxFA25b.TabIndex = 82
        Me.GroupBoxFA25b.TabStop = False
        Me.GroupBoxFA25b.Text = "A25b Baw"
        '
        'LabelFStA25bRes
        '
        Me.LabelFStA25bRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA25bRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA25bRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA25bRes.Location = New System.Drawing.Point(6, 56)
        Me.LabelFStA25bRes.Name = "LabelFStA25bRes"
        Me.LabelFStA25bRes.Size = New System.Drawing.Size(60, 25)
        Me.LabelFStA25bRes.TabIndex = 48
        Me.LabelFStA25bRes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxFA25a
        '
        Me.GroupBoxFA25a.Controls.Add(Me.LabelFStA25aRes)
        Me.GroupBoxFA25a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxFA25a.Location = New System.Drawing.Point(94, 20)
        Me.GroupBoxFA25a.Name = "GroupBoxFA25a"
        Me.GroupBoxFA25a.Size = New System.Drawing.Size(71, 86)
        Me.GroupBoxFA25a.TabIndex = 80
        Me.GroupBoxFA25a.TabStop = False
        Me.GroupBoxFA25a.Text = "A25a Molle"
        '
        'LabelFStA25aRes
        '
        Me.LabelFStA25aRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA25aRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA25aRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA25aRes.Location = New System.Drawing.Point(6, 56)
        Me.LabelFStA25aRes.Name = "LabelFStA25aRes"
        Me.LabelFStA25aRes.Size = New System.Drawing.Size(60, 25)
        Me.LabelFStA25aRes.TabIndex = 48
        Me.LabelFStA25aRes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxFM10
        '
        Me.GroupBoxFM10.Controls.Add(Me.LabelFStM10Res)
        Me.GroupBoxFM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxFM10.Location = New System.Drawing.Point(557, 20)
        Me.GroupBoxFM10.Name = "GroupBoxFM10"
        Me.GroupBoxFM10.Size = New System.Drawing.Size(71, 86)
        Me.GroupBoxFM10.TabIndex = 77
        Me.GroupBoxFM10.TabStop = False
        Me.GroupBoxFM10.Text = "M10 Esito"
        '
        'LabelFStM10Res
        '
        Me.LabelFStM10Res.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStM10Res.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStM10Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStM10Res.Location = New System.Drawing.Point(6, 56)
        Me.LabelFStM10Res.Name = "LabelFStM10Res"
        Me.LabelFStM10Res.Size = New System.Drawing.Size(60, 25)
        Me.LabelFStM10Res.TabIndex = 48
        Me.LabelFStM10Res.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxFM20
        '
        Me.GroupBoxFM20.Controls.Add(Me.LabelFStM20Res)
        Me.GroupBoxFM20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxFM20.Location = New System.Drawing.Point(171, 20)
        Me.GroupBoxFM20.Name = "GroupBoxFM20"
        Me.GroupBoxFM20.Size = New System.Drawing.Size(71, 86)
        Me.GroupBoxFM20.TabIndex = 78
        Me.GroupBoxFM20.TabStop = False
        Me.GroupBoxFM20.Text = "M20 Esito"
        '
        'LabelFStM20Res
        '
        Me.LabelFStM20Res.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStM20Res.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStM20Res.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStM20Res.Location = New System.Drawing.Point(6, 56)
        Me.LabelFStM20Res.Name = "LabelFStM20Res"
        Me.LabelFStM20Res.Size = New System.Drawing.Size(60, 25)
        Me.LabelFStM20Res.TabIndex = 48
        Me.LabelFStM20Res.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxA15a
        '
        Me.GroupBoxA15a.Controls.Add(Me.LabelFStA15aAvv6)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFA15aAvv6)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFStA15aAvv5)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFA15aAvv5)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFStA15aAvv4)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFA15aAvv4)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFStA15aAvv3)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFA15aAvv3)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFStA15aAvv2)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFA15aAvv2)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFStA15aAvv1)
        Me.GroupBoxA15a.Controls.Add(Me.LabelFA15aAvv1)
        Me.GroupBoxA15a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxA15a.Location = New System.Drawing.Point(376, 20)
        Me.GroupBoxA15a.Name = "GroupBoxA15a"
        Me.GroupBoxA15a.Size = New System.Drawing.Size(175, 86)
        Me.GroupBoxA15a.TabIndex = 79
        Me.GroupBoxA15a.TabStop = False
        Me.GroupBoxA15a.Text = "A15a Avvitatura"
        '
        'LabelFStA15aAvv6
        '
        Me.LabelFStA15aAvv6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15aAvv6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15aAvv6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15aAvv6.Location = New System.Drawing.Point(142, 56)
        Me.LabelFStA15aAvv6.Name = "LabelFStA15aAvv6"
        Me.LabelFStA15aAvv6.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15aAvv6.TabIndex = 73
        Me.LabelFStA15aAvv6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15aAvv6
        '
        Me.LabelFA15aAvv6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15aAvv6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15aAvv6.Location = New System.Drawing.Point(115, 56)
        Me.LabelFA15aAvv6.Name = "LabelFA15aAvv6"
        Me.LabelFA15aAvv6.Size = New System.Drawing.Size(28, 25)
        Me.LabelFA15aAvv6.TabIndex = 74
        Me.LabelFA15aAvv6.Text = "6:"
        Me.LabelFA15aAvv6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFStA15aAvv5
        '
        Me.LabelFStA15aAvv5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15aAvv5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15aAvv5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15aAvv5.Location = New System.Drawing.Point(142, 20)
        Me.LabelFStA15aAvv5.Name = "LabelFStA15aAvv5"
        Me.LabelFStA15aAvv5.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15aAvv5.TabIndex = 71
        Me.LabelFStA15aAvv5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15aAvv5
        '
        Me.LabelFA15aAvv5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15aAvv5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15aAvv5.Location = New System.Drawing.Point(115, 20)
        Me.LabelFA15aAvv5.Name = "LabelFA15aAvv5"
        Me.LabelFA15aAvv5.Size = New System.Drawing.Size(28, 25)
        Me.LabelFA15aAvv5.TabIndex = 72
        Me.LabelFA15aAvv5.Text = "5:"
        Me.LabelFA15aAvv5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFStA15aAvv4
        '
        Me.LabelFStA15aAvv4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15aAvv4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15aAvv4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15aAvv4.Location = New System.Drawing.Point(89, 56)
        Me.LabelFStA15aAvv4.Name = "LabelFStA15aAvv4"
        Me.LabelFStA15aAvv4.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15aAvv4.TabIndex = 69
        Me.LabelFStA15aAvv4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15aAvv4
        '
        Me.LabelFA15aAvv4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15aAvv4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15aAvv4.Location = New System.Drawing.Point(62, 56)
        Me.LabelFA15aAvv4.Name = "LabelFA15aAvv4"
        Me.LabelFA15aAvv4.Size = New System.Drawing.Size(28, 25)
        Me.LabelFA15aAvv4.TabIndex = 70
        Me.LabelFA15aAvv4.Text = "4:"
        Me.LabelFA15aAvv4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFStA15aAvv3
        '
        Me.LabelFStA15aAvv3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15aAvv3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15aAvv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15aAvv3.Location = New System.Drawing.Point(89, 20)
        Me.LabelFStA15aAvv3.Name = "LabelFStA15aAvv3"
        Me.LabelFStA15aAvv3.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15aAvv3.TabIndex = 67
        Me.LabelFStA15aAvv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15aAvv3
        '
        Me.LabelFA15aAvv3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15aAvv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15aAvv3.Location = New System.Drawing.Point(62, 20)
        Me.LabelFA15aAvv3.Name = "LabelFA15aAvv3"
        Me.LabelFA15aAvv3.Size = New System.Drawing.Size(28, 25)
        Me.LabelFA15aAvv3.TabIndex = 68
        Me.LabelFA15aAvv3.Text = "3:"
        Me.LabelFA15aAvv3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFStA15aAvv2
        '
        Me.LabelFStA15aAvv2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15aAvv2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15aAvv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15aAvv2.Location = New System.Drawing.Point(35, 56)
        Me.LabelFStA15aAvv2.Name = "LabelFStA15aAvv2"
        Me.LabelFStA15aAvv2.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15aAvv2.TabIndex = 65
        Me.LabelFStA15aAvv2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15aAvv2
        '
        Me.LabelFA15aAvv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15aAvv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15aAvv2.Location = New System.Drawing.Point(8, 56)
        Me.LabelFA15aAvv2.Name = "LabelFA15aAvv2"
        Me.LabelFA15aAvv2.Size = New System.Drawing.Size(28, 25)
        Me.LabelFA15aAvv2.TabIndex = 66
        Me.LabelFA15aAvv2.Text = "2:"
        Me.LabelFA15aAvv2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFStA15aAvv1
        '
        Me.LabelFStA15aAvv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15aAvv1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15aAvv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15aAvv1.Location = New System.Drawing.Point(35, 20)
        Me.LabelFStA15aAvv1.Name = "LabelFStA15aAvv1"
        Me.LabelFStA15aAvv1.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15aAvv1.TabIndex = 63
        Me.LabelFStA15aAvv1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15aAvv1
        '
        Me.LabelFA15aAvv1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15aAvv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15aAvv1.Location = New System.Drawing.Point(8, 20)
        Me.LabelFA15aAvv1.Name = "LabelFA15aAvv1"
        Me.LabelFA15aAvv1.Size = New System.Drawing.Size(28, 25)
        Me.LabelFA15aAvv1.TabIndex = 64
        Me.LabelFA15aAvv1.Text = "1:"
        Me.LabelFA15aAvv1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxA15b
        '
        Me.GroupBoxA15b.Controls.Add(Me.LabelFA15bCkB)
        Me.GroupBoxA15b.Controls.Add(Me.LabelFStA15bCkB)
        Me.GroupBoxA15b.Controls.Add(Me.LabelFStA15bCkV)
        Me.GroupBoxA15b.Controls.Add(Me.LabelFA15bCkV)
        Me.GroupBoxA15b.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxA15b.Location = New System.Drawing.Point(248, 20)
        Me.GroupBoxA15b.Name = "GroupBoxA15b"
        Me.GroupBoxA15b.Size = New System.Drawing.Size(122, 86)
        Me.GroupBoxA15b.TabIndex = 81
        Me.GroupBoxA15b.TabStop = False
        Me.GroupBoxA15b.Text = "A15b Check"
        '
        'LabelFA15bCkB
        '
        Me.LabelFA15bCkB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15bCkB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15bCkB.Location = New System.Drawing.Point(32, 56)
        Me.LabelFA15bCkB.Name = "LabelFA15bCkB"
        Me.LabelFA15bCkB.Size = New System.Drawing.Size(58, 25)
        Me.LabelFA15bCkB.TabIndex = 71
        Me.LabelFA15bCkB.Text = "Bow:"
        Me.LabelFA15bCkB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFStA15bCkB
        '
        Me.LabelFStA15bCkB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15bCkB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15bCkB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15bCkB.Location = New System.Drawing.Point(91, 56)
        Me.LabelFStA15bCkB.Name = "LabelFStA15bCkB"
        Me.LabelFStA15bCkB.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15bCkB.TabIndex = 70
        Me.LabelFStA15bCkB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFStA15bCkV
        '
        Me.LabelFStA15bCkV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelFStA15bCkV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFStA15bCkV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFStA15bCkV.Location = New System.Drawing.Point(91, 20)
        Me.LabelFStA15bCkV.Name = "LabelFStA15bCkV"
        Me.LabelFStA15bCkV.Size = New System.Drawing.Size(25, 25)
        Me.LabelFStA15bCkV.TabIndex = 68
        Me.LabelFStA15bCkV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFA15bCkV
        '
        Me.LabelFA15bCkV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFA15bCkV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFA15bCkV.Location = New System.Drawing.Point(47, 20)
        Me.LabelFA15bCkV.Name = "LabelFA15bCkV"
        Me.LabelFA15bCkV.Size = New System.Drawing.Size(43, 25)
        Me.LabelFA15bCkV.TabIndex = 69
        Me.LabelFA15bCkV.Text = "Viti:"
        Me.LabelFA15bCkV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxNPallet
        '
        Me.GroupBoxNPallet.Controls.Add(Me.LabelStPallet)
        Me.GroupBoxNPallet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxNPallet.Location = New System.Drawing.Point(588, 551)
        Me.GroupBoxNPallet.Name = "GroupBoxNPallet"
        Me.GroupBoxNPallet.Size = New System.Drawing.Size(90, 86)
        Me.GroupBoxNPallet.TabIndex = 83
        Me.GroupBoxNPallet.TabStop = False
        Me.GroupBoxNPallet.Text = "PALLET"
        '
        'LabelStPallet
        '
        Me.LabelStPallet.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelStPallet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelStPallet.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStPallet.Location = New System.Drawing.Point(6, 26)
        Me.LabelStPallet.Name = "LabelStPallet"
        Me.LabelStPallet.Size = New System.Drawing.Size(78, 47)
        Me.LabelStPallet.TabIndex = 48
        Me.LabelStPallet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLStDpSx
        '
        Me.LabelLStDpSx.BackColor = System.Drawing.Color.White
        Me.LabelLStDpSx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLStDpSx.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelLStDpSx.Location = New System.Drawing.Point(665, 418)
        Me.LabelLStDpSx.Name = "LabelLStDpSx"
        Me.LabelLStDpSx.Size = New System.Drawing.Size(80, 34)
        Me.LabelLStDpSx.TabIndex = 49
        Me.LabelLStDpSx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLStDpDx
        '
        Me.LabelLStDpDx.BackColor = System.Drawing.Color.White
        Me.LabelLStDpDx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLStDpDx.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelLStDpDx.Location = New System.Drawing.Point(1146, 418)
        Me.LabelLStDpDx.Name = "LabelLStDpDx"
        Me.LabelLStDpDx.Size = New System.Drawing.Size(80, 34)
        Me.LabelLStDpDx.TabIndex = 84
        Me.LabelLStDpDx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLStDpPcb
        '
        Me.LabelLStDpPcb.BackColor = System.Drawing.Color.White
        Me.LabelLStDpPcb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLStDpPcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelLStDpPcb.Location = New System.Drawing.Point(906, 434)
        Me.LabelLStDpPcb.Name = "LabelLStDpPcb"
        Me.LabelLStDpPcb.Size = New System.Drawing.Size(80, 34)
        Me.LabelLStDpPcb.TabIndex = 85
        Me.LabelLStDpPcb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLStPrDx
        '
        Me.LabelLStPrDx.BackColor = System.Drawing.Color.White
        Me.LabelLStPrDx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLStPrDx.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelLStPrDx.Location = New System.Drawing.Point(507, 430)
        Me.LabelLStPrDx.Name = "LabelLStPrDx"
        Me.LabelLStPrDx.Size = New System.Drawing.Size(80, 34)
        Me.LabelLStPrDx.TabIndex = 86
        Me.LabelLStPrDx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLStPrSx
        '
        Me.LabelLStPrSx.BackColor = System.Drawing.Color.White
        Me.LabelLStPrSx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLStPrSx.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLStPrSx.Location = New System.Drawing.Point(75, 430)
        Me.LabelLStPrSx.Name = "LabelLStPrSx"
        Me.LabelLStPrSx.Size = New System.Drawing.Size(80, 34)
        Me.LabelLStPrSx.TabIndex = 87
        Me.LabelLStPrSx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLStPrPcb
        '
        Me.LabelLStPrPcb.BackColor = System.Drawing.Color.White
        Me.LabelLStPrPcb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLStPrPcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelLStPrPcb.Location = New System.Drawing.Point(289, 426)
        Me.LabelLStPrPcb.Name = "LabelLStPrPcb"
        Me.LabelLStPrPcb.Size = New System.Drawing.Size(80, 42)
        Me.LabelLStPrPcb.TabIndex = 88
        Me.LabelLStPrPcb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelStDescMostrina
        '
        Me.LabelStDescMostrina.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelStDescMostrina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelStDescMostrina.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStDescMostrina.Location = New System.Drawing.Point(671, 118)
        Me.LabelStDescMostrina.Name = "LabelStDescMostrina"
        Me.LabelStDescMostrina.Size = New System.Drawing.Size(550, 50)
        Me.LabelStDescMostrina.TabIndex = 49
        Me.LabelStDescMostrina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBoxMostrina
        '
        Me.PictureBoxMostrina.Image = Global.M30StSupervisor.My.Resources.Resources.Mostrina_5
        Me.PictureBoxMostrina.InitialImage = CType(resources.GetObject("PictureBoxMostrina.InitialImage"), System.Drawing.Image)
        Me.PictureBoxMostrina.Location = New System.Drawing.Point(671, 171)
        Me.PictureBoxMostrina.Name = "PictureBoxMostrina"
        Me.PictureBoxMostrina.Size = New System.Drawing.Size(550, 230)
        Me.PictureBoxMostrina.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMostrina.TabIndex = 73
        Me.PictureBoxMostrina.TabStop = False
        '
        'PictureBoxPR
        '
        Me.PictureBoxPR.Image = Global.M30StSupervisor.My.Resources.Resources.Supp_Interno
        Me.PictureBoxPR.InitialImage = CType(resources.GetObject("PictureBoxPR.InitialImage"), System.Drawing.Image)
        Me.PictureBoxPR.Location = New System.Drawing.Point(45, 407)
        Me.PictureBoxPR.Name = "PictureBoxPR"
        Me.PictureBoxPR.Size = New System.Drawing.Size(550, 230)
        Me.PictureBoxPR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPR.TabIndex = 75
        Me.PictureBoxPR.TabStop = False
        '
        'PictureBoxDP
        '
        Me.PictureBoxDP.Image = Global.M30StSupervisor.My.Resources.Resources.Esterno_no_PCB
        Me.PictureBoxDP.InitialImage = CType(resources.GetObject("PictureBoxDP.InitialImage"), System.Drawing.Image)
        Me.PictureBoxDP.Location = New System.Drawing.Point(671, 407)
        Me.PictureBoxDP.Name = "PictureBoxDP"
        Me.PictureBoxDP.Size = New System.Drawing.Size(550, 230)
        Me.PictureBoxDP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDP.TabIndex = 74
        Me.PictureBoxDP.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.M30StSupervisor.My.Resources.Resources.valderia_header_supervisor_station_M30
        Me.PictureBox1.Location = New System.Drawing.Point(0, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1264, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1264, 985)
        Me.Controls.Add(Me.LabelStDescMostrina)
        Me.Controls.Add(Me.PictureBoxMostrina)
        Me.Controls.Add(Me.GroupBoxDP)
        Me.Controls.Add(Me.GroupBoxPR)
        Me.Controls.Add(Me.GroupBoxFifoM30)
        Me.Controls.Add(Me.LabelLStPrPcb)
        Me.Controls.Add(Me.LabelLStPrSx)
        Me.Controls.Add(Me.LabelLStPrDx)
        Me.Controls.Add(Me.LabelLStDpPcb)
        Me.Controls.Add(Me.LabelLStDpDx)
        Me.Controls.Add(Me.LabelLStDpSx)
        Me.Controls.Add(Me.GroupBoxNPallet)
        Me.Controls.Add(Me.PictureBoxPR)
        Me.Controls.Add(Me.PictureBoxDP)
        Me.Controls.Add(Me.LabelPLCIndConn)
        Me.Controls.Add(Me.LabelPLCStConn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "M30 Station Supervisor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxDP.ResumeLayout(False)
        Me.GroupBoxPR.ResumeLayout(False)
        Me.GroupBoxFifoM30.ResumeLayout(False)
        Me.GroupBoxFA25b.ResumeLayout(False)
        Me.GroupBoxFA25a.ResumeLayout(False)
        Me.GroupBoxFM10.ResumeLayout(False)
        Me.GroupBoxFM20.ResumeLayout(False)
        Me.GroupBoxA15a.ResumeLayout(False)
        Me.GroupBoxA15b.ResumeLayout(False)
        Me.GroupBoxNPallet.ResumeLayout(False)
        CType(Me.PictureBoxMostrina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChiudiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PLCToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConnettiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisconnettiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelPLCStConn As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LabelPLCIndConn As Label
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents LabelDPStDRicetta As Label
    Friend WithEvents LabelDPStNRicetta As Label
    Friend WithEvents LabelDPRicetta As Label
    Friend WithEvents LabelDPGuida As Label
    Friend WithEvents LabelDPStGuida As Label
    Friend WithEvents LabelDPAvvitatura As Label
    Friend WithEvents LabelDPStAvvitatura As Label
    Friend WithEvents LabelDPPrisma As Label
    Friend WithEvents LabelDPStPrisma As Label
    Friend WithEvents LabelDPPcb As Label
    Friend WithEvents LabelDPStPcb As Label
    Friend WithEvents LabelDPMostrina As Label
    Friend WithEvents LabelDPStMostrina As Label
    Friend WithEvents LabelDPBriglia As Label
    Friend WithEvents LabelDPStBriglia As Label
    Friend WithEvents LabelDPFiltrolucemostrina As Label
    Friend WithEvents LabelDPStFiltrolucemostrina As Label
    Friend WithEvents LabelDPFiltromy21 As Label
    Friend WithEvents LabelDPStFiltromy21 As Label
    Friend WithEvents GroupBoxDP As GroupBox
    Friend WithEvents GroupBoxPR As GroupBox
    Friend WithEvents LabelPRFiltromy21 As Label
    Friend WithEvents LabelPRStFiltromy21 As Label
    Friend WithEvents LabelPRStDRicetta As Label
    Friend WithEvents LabelPRFiltrolucemostrina As Label
    Friend WithEvents LabelPRStNRicetta As Label
    Friend WithEvents LabelPRStFiltrolucemostrina As Label
    Friend WithEvents LabelPRRicetta As Label
    Friend WithEvents LabelPRBriglia As Label
    Friend WithEvents LabelPRStGuida As Label
    Friend WithEvents LabelPRStBriglia As Label
    Friend WithEvents LabelPRGuida As Label
    Friend WithEvents LabelPRMostrina As Label
    Friend WithEvents LabelPRStAvvitatura As Label
    Friend WithEvents LabelPRStMostrina As Label
    Friend WithEvents LabelPRAvvitatura As Label
    Friend WithEvents LabelPRPcb As Label
    Friend WithEvents LabelPRStPrisma As Label
    Friend WithEvents LabelPRStPcb As Label
    Friend WithEvents LabelPRPrisma As Label
    Friend WithEvents GroupBoxFifoM30 As GroupBox
    Friend WithEvents GroupBoxFA25b As GroupBox
    Friend WithEvents LabelFStA25bRes As Label
    Friend WithEvents GroupBoxFA25a As GroupBox
    Friend WithEvents LabelFStA25aRes As Label
    Friend WithEvents GroupBoxFM10 As GroupBox
    Friend WithEvents LabelFStM10Res As Label
    Friend WithEvents GroupBoxFM20 As GroupBox
    Friend WithEvents LabelFStM20Res As Label
    Friend WithEvents GroupBoxA15a As GroupBox
    Friend WithEvents LabelFStA15aAvv6 As Label
    Friend WithEvents LabelFA15aAvv6 As Label
    Friend WithEvents LabelFStA15aAvv5 As Label
    Friend WithEvents LabelFA15aAvv5 As Label
    Friend WithEvents LabelFStA15aAvv4 As Label
    Friend WithEvents LabelFA15aAvv4 As Label
    Friend WithEvents LabelFStA15aAvv3 As Label
    Friend WithEvents LabelFA15aAvv3 As Label
    Friend WithEvents LabelFStA15aAvv2 As Label
    Friend WithEvents LabelFA15aAvv2 As Label
    Friend WithEvents LabelFStA15aAvv1 As Label
    Friend WithEvents LabelFA15aAvv1 As Label
    Friend WithEvents GroupBoxA15b As GroupBox
    Friend WithEvents LabelFA15bCkB As Label
    Friend WithEvents LabelFStA15bCkB As Label
    Friend WithEvents LabelFStA15bCkV As Label
    Friend WithEvents LabelFA15bCkV As Label
    Friend WithEvents PictureBoxMostrina As PictureBox
    Friend WithEvents PictureBoxDP As PictureBox
    Friend WithEvents PictureBoxPR As PictureBox
    Friend WithEvents GroupBoxNPallet As GroupBox
    Friend WithEvents LabelStPallet As Label
    Friend WithEvents LabelLStDpSx As Label
    Friend WithEvents LabelLStDpDx As Label
    Friend WithEvents LabelLStDpPcb As Label
    Friend WithEvents LabelLStPrDx As Label
    Friend WithEvents LabelLStPrSx As Label
    Friend WithEvents LabelLStPrPcb As Label
    Friend WithEvents LabelStDescMostrina As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
