<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class div2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(div2))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tdue = New System.Windows.Forms.TextBox
        Me.TUNO = New System.Windows.Forms.TextBox
        Me.g2 = New System.Windows.Forms.GroupBox
        Me.lris = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.g2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(321, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tdue)
        Me.GroupBox1.Controls.Add(Me.TUNO)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 55)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DIVISION"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(139, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 26)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = ":"
        '
        'tdue
        '
        Me.tdue.Location = New System.Drawing.Point(196, 19)
        Me.tdue.Name = "tdue"
        Me.tdue.Size = New System.Drawing.Size(98, 20)
        Me.tdue.TabIndex = 1
        Me.tdue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TUNO
        '
        Me.TUNO.Location = New System.Drawing.Point(6, 19)
        Me.TUNO.Name = "TUNO"
        Me.TUNO.Size = New System.Drawing.Size(98, 20)
        Me.TUNO.TabIndex = 0
        Me.TUNO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g2
        '
        Me.g2.AutoSize = True
        Me.g2.Controls.Add(Me.lris)
        Me.g2.Location = New System.Drawing.Point(15, 144)
        Me.g2.Name = "g2"
        Me.g2.Size = New System.Drawing.Size(294, 282)
        Me.g2.TabIndex = 2
        Me.g2.TabStop = False
        Me.g2.Text = "RESPONSE"
        '
        'lris
        '
        Me.lris.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lris.AutoSize = True
        Me.lris.Location = New System.Drawing.Point(42, 16)
        Me.lris.Name = "lris"
        Me.lris.Size = New System.Drawing.Size(220, 13)
        Me.lris.TabIndex = 0
        Me.lris.Text = "Click CALCOLATE to execute the calculation"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(108, 100)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 38)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "CALCOLATE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'div2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(321, 438)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.g2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "div2"
        Me.Text = "div"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.g2.ResumeLayout(False)
        Me.g2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tdue As System.Windows.Forms.TextBox
    Friend WithEvents TUNO As System.Windows.Forms.TextBox
    Friend WithEvents g2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lris As System.Windows.Forms.Label
End Class
