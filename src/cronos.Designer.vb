<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cronos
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cronos))
        Me.ltempo = New System.Windows.Forms.Label()
        Me.cstart = New System.Windows.Forms.Button()
        Me.cstop = New System.Windows.Forms.Button()
        Me.creset = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ltempo
        '
        Me.ltempo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ltempo.Font = New System.Drawing.Font("Times New Roman", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltempo.Location = New System.Drawing.Point(12, 36)
        Me.ltempo.Name = "ltempo"
        Me.ltempo.Size = New System.Drawing.Size(300, 60)
        Me.ltempo.TabIndex = 0
        Me.ltempo.Text = "00:00.0"
        Me.ltempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cstart
        '
        Me.cstart.Location = New System.Drawing.Point(12, 110)
        Me.cstart.Name = "cstart"
        Me.cstart.Size = New System.Drawing.Size(90, 37)
        Me.cstart.TabIndex = 1
        Me.cstart.Text = "START"
        Me.cstart.UseVisualStyleBackColor = True
        '
        'cstop
        '
        Me.cstop.Location = New System.Drawing.Point(117, 110)
        Me.cstop.Name = "cstop"
        Me.cstop.Size = New System.Drawing.Size(90, 37)
        Me.cstop.TabIndex = 2
        Me.cstop.Text = "STOP"
        Me.cstop.UseVisualStyleBackColor = True
        '
        'creset
        '
        Me.creset.Location = New System.Drawing.Point(222, 110)
        Me.creset.Name = "creset"
        Me.creset.Size = New System.Drawing.Size(90, 37)
        Me.creset.TabIndex = 3
        Me.creset.Text = "RESET"
        Me.creset.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(324, 24)
        Me.MenuStrip1.TabIndex = 4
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
        'cronos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 160)
        Me.Controls.Add(Me.creset)
        Me.Controls.Add(Me.cstop)
        Me.Controls.Add(Me.cstart)
        Me.Controls.Add(Me.ltempo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "cronos"
        Me.Text = "Cronos"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ltempo As System.Windows.Forms.Label
    Friend WithEvents cstart As System.Windows.Forms.Button
    Friend WithEvents cstop As System.Windows.Forms.Button
    Friend WithEvents creset As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
