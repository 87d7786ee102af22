<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetting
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSetting))
        Me.LabelPLC = New System.Windows.Forms.Label()
        Me.LabelAddressPLC = New System.Windows.Forms.Label()
        Me.TextBoxPLCIp = New System.Windows.Forms.TextBox()
        Me.TextBoxPLCRack = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxPLCSlot = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TextBoxDBComm = New System.Windows.Forms.TextBox()
        Me.LabelDBComm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelPLC
        '
        Me.LabelPLC.AutoSize = True
        Me.LabelPLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPLC.Location = New System.Drawing.Point(12, 19)
        Me.LabelPLC.Name = "LabelPLC"
        Me.LabelPLC.Size = New System.Drawing.Size(156, 20)
        Me.LabelPLC.TabIndex = 0
        Me.LabelPLC.Text = "Parametri PLC S7:"
        '
        'LabelAddressPLC
        '
        Me.LabelAddressPLC.AutoSize = True
        Me.LabelAddressPLC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAddressPLC.Location = New System.Drawing.Point(12, 44)
        Me.LabelAddressPLC.Name = "LabelAddressPLC"
        Me.LabelAddressPLC.Size = New System.Drawing.Size(104, 20)
        Me.LabelAddressPLC.TabIndex = 1
        Me.LabelAddressPLC.Text = "Indirizzo IP:"
        '
        'TextBoxPLCIp
        '
        Me.TextBoxPLCIp.Location = New System.Drawing.Point(122, 44)
        Me.TextBoxPLCIp.Name = "TextBoxPLCIp"
        Me.TextBoxPLCIp.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxPLCIp.TabIndex = 2
        '
        'TextBoxPLCRack
        '
        Me.TextBoxPLCRack.Location = New System.Drawing.Point(281, 44)
        Me.TextBoxPLCRack.Name = "TextBoxPLCRack"
        Me.TextBoxPLCRack.Size = New System.Drawing.Size(34, 20)
        Me.TextBoxPLCRack.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(225, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Rack:"
        '
        'TextBoxPLCSlot
        '
        Me.TextBoxPLCSlot.Location = New System.Drawing.Point(367, 44)
        Me.TextBoxPLCSlot.Name = "TextBoxPLCSlot"
        Me.TextBoxPLCSlot.Size = New System.Drawing.Size(34, 20)
        Me.TextBoxPLCSlot.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(320, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Slot:"
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(472, 94)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(100, 40)
        Me.ButtonSave.TabIndex = 7
        Me.ButtonSave.Text = "Salva"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxDBComm
        '
        Me.TextBoxDBComm.Location = New System.Drawing.Point(521, 44)
        Me.TextBoxDBComm.Name = "TextBoxDBComm"
        Me.TextBoxDBComm.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDBComm.TabIndex = 9
        '
        'LabelDBComm
        '
        Me.LabelDBComm.AutoSize = True
        Me.LabelDBComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDBComm.Location = New System.Drawing.Point(426, 44)
        Me.LabelDBComm.Name = "LabelDBComm"
        Me.LabelDBComm.Size = New System.Drawing.Size(94, 20)
        Me.LabelDBComm.TabIndex = 8
        Me.LabelDBComm.Text = "DB Comm:"
        '
        'FormSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 149)
        Me.Controls.Add(Me.TextBoxDBComm)
        Me.Controls.Add(Me.LabelDBComm)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.TextBoxPLCSlot)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxPLCRack)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxPLCIp)
        Me.Controls.Add(Me.LabelAddressPLC)
        Me.Controls.Add(Me.LabelPLC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSetting"
        Me.Text = "Setting"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelPLC As System.Windows.Forms.Label
    Friend WithEvents LabelAddressPLC As System.Windows.Forms.Label
    Friend WithEvents TextBoxPLCIp As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPLCRack As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPLCSlot As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxDBComm As System.Windows.Forms.TextBox
    Friend WithEvents LabelDBComm As System.Windows.Forms.Label
End Class
