<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class simplify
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(simplify))
        Me.Label4 = New System.Windows.Forms.Label
        Me.tris2 = New System.Windows.Forms.TextBox
        Me.tris = New System.Windows.Forms.TextBox
        Me.csemplifica = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratoryOfTheFractionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.LRIS = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LRIS2 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "_____________"
        '
        'tris2
        '
        Me.tris2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tris2.Location = New System.Drawing.Point(38, 120)
        Me.tris2.Name = "tris2"
        Me.tris2.Size = New System.Drawing.Size(82, 26)
        Me.tris2.TabIndex = 19
        Me.tris2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tris
        '
        Me.tris.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tris.Location = New System.Drawing.Point(38, 65)
        Me.tris.Name = "tris"
        Me.tris.Size = New System.Drawing.Size(82, 26)
        Me.tris.TabIndex = 18
        Me.tris.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'csemplifica
        '
        Me.csemplifica.Location = New System.Drawing.Point(144, 171)
        Me.csemplifica.Name = "csemplifica"
        Me.csemplifica.Size = New System.Drawing.Size(75, 42)
        Me.csemplifica.TabIndex = 21
        Me.csemplifica.Text = "SIMPLIFY"
        Me.csemplifica.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(354, 24)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaboratoryOfTheFractionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'LaboratoryOfTheFractionsToolStripMenuItem
        '
        Me.LaboratoryOfTheFractionsToolStripMenuItem.Name = "LaboratoryOfTheFractionsToolStripMenuItem"
        Me.LaboratoryOfTheFractionsToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.LaboratoryOfTheFractionsToolStripMenuItem.Text = "Laboratory of the fractions"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(162, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "="
        '
        'LRIS
        '
        Me.LRIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRIS.Location = New System.Drawing.Point(227, 65)
        Me.LRIS.Name = "LRIS"
        Me.LRIS.Size = New System.Drawing.Size(70, 27)
        Me.LRIS.TabIndex = 24
        Me.LRIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(221, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "_____________"
        '
        'LRIS2
        '
        Me.LRIS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRIS2.Location = New System.Drawing.Point(227, 120)
        Me.LRIS2.Name = "LRIS2"
        Me.LRIS2.Size = New System.Drawing.Size(61, 32)
        Me.LRIS2.TabIndex = 26
        Me.LRIS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'simplify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 230)
        Me.Controls.Add(Me.LRIS2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LRIS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.csemplifica)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tris2)
        Me.Controls.Add(Me.tris)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "simplify"
        Me.Text = "simplify"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tris2 As System.Windows.Forms.TextBox
    Friend WithEvents tris As System.Windows.Forms.TextBox
    Friend WithEvents csemplifica As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaboratoryOfTheFractionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LRIS As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LRIS2 As System.Windows.Forms.Label
End Class
