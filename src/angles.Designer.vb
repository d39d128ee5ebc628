<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class angles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(angles))
        Me.FirstDegrees = New System.Windows.Forms.TextBox()
        Me.FirstMinutes = New System.Windows.Forms.TextBox()
        Me.FirstSeconds = New System.Windows.Forms.TextBox()
        Me.SecondSeconds = New System.Windows.Forms.TextBox()
        Me.tcinque = New System.Windows.Forms.TextBox()
        Me.tquattro = New System.Windows.Forms.TextBox()
        Me.lriga = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.LRIS = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirstDegrees
        '
        Me.FirstDegrees.Location = New System.Drawing.Point(16, 36)
        Me.FirstDegrees.Name = "FirstDegrees"
        Me.FirstDegrees.Size = New System.Drawing.Size(62, 20)
        Me.FirstDegrees.TabIndex = 0
        Me.FirstDegrees.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstMinutes
        '
        Me.FirstMinutes.Location = New System.Drawing.Point(121, 36)
        Me.FirstMinutes.Name = "FirstMinutes"
        Me.FirstMinutes.Size = New System.Drawing.Size(62, 20)
        Me.FirstMinutes.TabIndex = 1
        Me.FirstMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstSeconds
        '
        Me.FirstSeconds.Location = New System.Drawing.Point(219, 36)
        Me.FirstSeconds.Name = "FirstSeconds"
        Me.FirstSeconds.Size = New System.Drawing.Size(62, 20)
        Me.FirstSeconds.TabIndex = 2
        Me.FirstSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SecondSeconds
        '
        Me.SecondSeconds.Location = New System.Drawing.Point(219, 80)
        Me.SecondSeconds.Name = "SecondSeconds"
        Me.SecondSeconds.Size = New System.Drawing.Size(62, 20)
        Me.SecondSeconds.TabIndex = 5
        Me.SecondSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tcinque
        '
        Me.tcinque.Location = New System.Drawing.Point(121, 80)
        Me.tcinque.Name = "tcinque"
        Me.tcinque.Size = New System.Drawing.Size(62, 20)
        Me.tcinque.TabIndex = 4
        Me.tcinque.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tquattro
        '
        Me.tquattro.Location = New System.Drawing.Point(16, 80)
        Me.tquattro.Name = "tquattro"
        Me.tquattro.Size = New System.Drawing.Size(62, 20)
        Me.tquattro.TabIndex = 3
        Me.tquattro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lriga
        '
        Me.lriga.Location = New System.Drawing.Point(26, 103)
        Me.lriga.Name = "lriga"
        Me.lriga.Size = New System.Drawing.Size(268, 20)
        Me.lriga.TabIndex = 6
        Me.lriga.Text = "__________________________________________________"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(29, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 51)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "CALCOLATE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(175, 248)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 51)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "RESET"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(48, 137)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(49, 17)
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "SUM"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(183, 137)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "DIFFERENCE"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'LRIS
        '
        Me.LRIS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LRIS.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LRIS.Location = New System.Drawing.Point(48, 182)
        Me.LRIS.Name = "LRIS"
        Me.LRIS.Size = New System.Drawing.Size(217, 35)
        Me.LRIS.TabIndex = 13
        Me.LRIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 24)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "°"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 24)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "°"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(189, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 24)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "'"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(189, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 24)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "'"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(285, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 24)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "''"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(285, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 24)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "''"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(315, 24)
        Me.MenuStrip1.TabIndex = 20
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
        'angles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(315, 313)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LRIS)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lriga)
        Me.Controls.Add(Me.SecondSeconds)
        Me.Controls.Add(Me.tcinque)
        Me.Controls.Add(Me.tquattro)
        Me.Controls.Add(Me.FirstSeconds)
        Me.Controls.Add(Me.FirstMinutes)
        Me.Controls.Add(Me.FirstDegrees)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "angles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FirstDegrees As System.Windows.Forms.TextBox
    Friend WithEvents FirstMinutes As System.Windows.Forms.TextBox
    Friend WithEvents FirstSeconds As System.Windows.Forms.TextBox
    Friend WithEvents SecondSeconds As System.Windows.Forms.TextBox
    Friend WithEvents tcinque As System.Windows.Forms.TextBox
    Friend WithEvents tquattro As System.Windows.Forms.TextBox
    Friend WithEvents lriga As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents LRIS As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
