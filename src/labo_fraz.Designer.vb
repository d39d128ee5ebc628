<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class labo_fraz
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(labo_fraz))
        Me.crisolvi = New System.Windows.Forms.Button()
        Me.csemplifica = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlySimplificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tuno = New System.Windows.Forms.TextBox()
        Me.tdue = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tquattro = New System.Windows.Forms.TextBox()
        Me.ttre = New System.Windows.Forms.TextBox()
        Me.rsomma = New System.Windows.Forms.RadioButton()
        Me.rsottrazione = New System.Windows.Forms.RadioButton()
        Me.rmoltiplicazione = New System.Windows.Forms.RadioButton()
        Me.rdivisione = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tris2 = New System.Windows.Forms.TextBox()
        Me.tris = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'crisolvi
        '
        Me.crisolvi.Location = New System.Drawing.Point(231, 148)
        Me.crisolvi.Name = "crisolvi"
        Me.crisolvi.Size = New System.Drawing.Size(106, 44)
        Me.crisolvi.TabIndex = 0
        Me.crisolvi.Text = "Resolve"
        Me.crisolvi.UseVisualStyleBackColor = True
        '
        'csemplifica
        '
        Me.csemplifica.Enabled = False
        Me.csemplifica.Location = New System.Drawing.Point(119, 148)
        Me.csemplifica.Name = "csemplifica"
        Me.csemplifica.Size = New System.Drawing.Size(106, 44)
        Me.csemplifica.TabIndex = 1
        Me.csemplifica.Text = "Simplify"
        Me.csemplifica.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(343, 148)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 44)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(560, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.EsciToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlySimplificationToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'OnlySimplificationToolStripMenuItem
        '
        Me.OnlySimplificationToolStripMenuItem.Name = "OnlySimplificationToolStripMenuItem"
        Me.OnlySimplificationToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OnlySimplificationToolStripMenuItem.Text = "Only Simplification"
        '
        'tuno
        '
        Me.tuno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tuno.Location = New System.Drawing.Point(40, 48)
        Me.tuno.Name = "tuno"
        Me.tuno.Size = New System.Drawing.Size(82, 26)
        Me.tuno.TabIndex = 4
        Me.tuno.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tdue
        '
        Me.tdue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdue.Location = New System.Drawing.Point(40, 103)
        Me.tdue.Name = "tdue"
        Me.tdue.Size = New System.Drawing.Size(82, 26)
        Me.tdue.TabIndex = 5
        Me.tdue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "_____________"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(283, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "_____________"
        '
        'tquattro
        '
        Me.tquattro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tquattro.Location = New System.Drawing.Point(286, 103)
        Me.tquattro.Name = "tquattro"
        Me.tquattro.Size = New System.Drawing.Size(82, 26)
        Me.tquattro.TabIndex = 8
        Me.tquattro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ttre
        '
        Me.ttre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ttre.Location = New System.Drawing.Point(286, 48)
        Me.ttre.Name = "ttre"
        Me.ttre.Size = New System.Drawing.Size(82, 26)
        Me.ttre.TabIndex = 7
        Me.ttre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rsomma
        '
        Me.rsomma.AutoSize = True
        Me.rsomma.Location = New System.Drawing.Point(166, 48)
        Me.rsomma.Name = "rsomma"
        Me.rsomma.Size = New System.Drawing.Size(44, 17)
        Me.rsomma.TabIndex = 10
        Me.rsomma.TabStop = True
        Me.rsomma.Text = "sum"
        Me.rsomma.UseVisualStyleBackColor = True
        '
        'rsottrazione
        '
        Me.rsottrazione.AutoSize = True
        Me.rsottrazione.Location = New System.Drawing.Point(166, 71)
        Me.rsottrazione.Name = "rsottrazione"
        Me.rsottrazione.Size = New System.Drawing.Size(77, 17)
        Me.rsottrazione.TabIndex = 11
        Me.rsottrazione.TabStop = True
        Me.rsottrazione.Text = "subtraction"
        Me.rsottrazione.UseVisualStyleBackColor = True
        '
        'rmoltiplicazione
        '
        Me.rmoltiplicazione.AutoSize = True
        Me.rmoltiplicazione.Location = New System.Drawing.Point(166, 94)
        Me.rmoltiplicazione.Name = "rmoltiplicazione"
        Me.rmoltiplicazione.Size = New System.Drawing.Size(85, 17)
        Me.rmoltiplicazione.TabIndex = 12
        Me.rmoltiplicazione.TabStop = True
        Me.rmoltiplicazione.Text = "multiplication"
        Me.rmoltiplicazione.UseVisualStyleBackColor = True
        '
        'rdivisione
        '
        Me.rdivisione.AutoSize = True
        Me.rdivisione.Location = New System.Drawing.Point(166, 117)
        Me.rdivisione.Name = "rdivisione"
        Me.rdivisione.Size = New System.Drawing.Size(60, 17)
        Me.rdivisione.TabIndex = 13
        Me.rdivisione.TabStop = True
        Me.rdivisione.Text = "division"
        Me.rdivisione.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(395, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 39)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "="
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(455, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "_____________"
        '
        'tris2
        '
        Me.tris2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tris2.Location = New System.Drawing.Point(458, 103)
        Me.tris2.Name = "tris2"
        Me.tris2.Size = New System.Drawing.Size(82, 26)
        Me.tris2.TabIndex = 16
        Me.tris2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tris
        '
        Me.tris.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tris.Location = New System.Drawing.Point(458, 48)
        Me.tris.Name = "tris"
        Me.tris.Size = New System.Drawing.Size(82, 26)
        Me.tris.TabIndex = 15
        Me.tris.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labo_fraz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 204)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tris2)
        Me.Controls.Add(Me.tris)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.rdivisione)
        Me.Controls.Add(Me.rmoltiplicazione)
        Me.Controls.Add(Me.rsottrazione)
        Me.Controls.Add(Me.rsomma)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tquattro)
        Me.Controls.Add(Me.ttre)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tdue)
        Me.Controls.Add(Me.tuno)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.csemplifica)
        Me.Controls.Add(Me.crisolvi)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "labo_fraz"
        Me.Text = "Laboratory of the fractions"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crisolvi As System.Windows.Forms.Button
    Friend WithEvents csemplifica As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tuno As System.Windows.Forms.TextBox
    Friend WithEvents tdue As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tquattro As System.Windows.Forms.TextBox
    Friend WithEvents ttre As System.Windows.Forms.TextBox
    Friend WithEvents rsomma As System.Windows.Forms.RadioButton
    Friend WithEvents rsottrazione As System.Windows.Forms.RadioButton
    Friend WithEvents rmoltiplicazione As System.Windows.Forms.RadioButton
    Friend WithEvents rdivisione As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tris2 As System.Windows.Forms.TextBox
    Friend WithEvents tris As System.Windows.Forms.TextBox
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlySimplificationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
