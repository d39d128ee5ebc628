<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class index
    Inherits System.Windows.Forms.Form

    'Form reale ha eseguito l'override del metodo Dispose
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(index))
        Me.tuno = New System.Windows.Forms.TextBox
        Me.ltitolo = New System.Windows.Forms.Label
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RiavviaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SitoWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EsciToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CostantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccelerationOfGravityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstantOfAvogadroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstantOfBoltzmannToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstantOfFaradayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstantOfPlanckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassOfTheElectronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassOfTheProtonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassOfTheNeutronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnityOfAtomicMassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PermeabilityOfTheVoidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeedOfLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TheUniversalConstantOfGravitationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StrumentiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratorioDelleFrazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratoryOfTheEquationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratoryOfTheAnglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DivisionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalisiNumericaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DecomposeANumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CronosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CountDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarkAnErrorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CeckLatestVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReleasesNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cshift = New System.Windows.Forms.Button
        Me.cquinti = New System.Windows.Forms.Button
        Me.cuguale = New System.Windows.Forms.Button
        Me.cresto = New System.Windows.Forms.Button
        Me.cangles = New System.Windows.Forms.Button
        Me.cenne = New System.Windows.Forms.Button
        Me.ccubo = New System.Windows.Forms.Button
        Me.cmcd = New System.Windows.Forms.Button
        Me.cdiv = New System.Windows.Forms.Button
        Me.cmcm = New System.Windows.Forms.Button
        Me.cmillesimi = New System.Windows.Forms.Button
        Me.ccentesimi = New System.Windows.Forms.Button
        Me.cunosux = New System.Windows.Forms.Button
        Me.cterzi = New System.Windows.Forms.Button
        Me.cc = New System.Windows.Forms.Button
        Me.cdecimi = New System.Windows.Forms.Button
        Me.cperc = New System.Windows.Forms.Button
        Me.crad = New System.Windows.Forms.Button
        Me.cmezzi = New System.Windows.Forms.Button
        Me.cquadrato = New System.Windows.Forms.Button
        Me.cradice = New System.Windows.Forms.Button
        Me.ccm = New System.Windows.Forms.Button
        Me.clog = New System.Windows.Forms.Button
        Me.cm2 = New System.Windows.Forms.Button
        Me.cdivisione = New System.Windows.Forms.Button
        Me.cm = New System.Windows.Forms.Button
        Me.ctan = New System.Windows.Forms.Button
        Me.cmoltiplicazione = New System.Windows.Forms.Button
        Me.cmr = New System.Windows.Forms.Button
        Me.ccos = New System.Windows.Forms.Button
        Me.cscomp = New System.Windows.Forms.Button
        Me.cdifferenza = New System.Windows.Forms.Button
        Me.canalisi = New System.Windows.Forms.Button
        Me.csin = New System.Windows.Forms.Button
        Me.csomma = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.czero = New System.Windows.Forms.Button
        Me.ctre = New System.Windows.Forms.Button
        Me.csei = New System.Windows.Forms.Button
        Me.cnove = New System.Windows.Forms.Button
        Me.cdue = New System.Windows.Forms.Button
        Me.ccinque = New System.Windows.Forms.Button
        Me.cotto = New System.Windows.Forms.Button
        Me.csette = New System.Windows.Forms.Button
        Me.cquattro = New System.Windows.Forms.Button
        Me.cuno = New System.Windows.Forms.Button
        Me.ginfo = New System.Windows.Forms.GroupBox
        Me.linfo = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ginfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'tuno
        '
        Me.tuno.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tuno.Location = New System.Drawing.Point(12, 99)
        Me.tuno.Name = "tuno"
        Me.tuno.Size = New System.Drawing.Size(586, 26)
        Me.tuno.TabIndex = 0
        Me.tuno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ltitolo
        '
        Me.ltitolo.AutoSize = True
        Me.ltitolo.Font = New System.Drawing.Font("Viner Hand ITC", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltitolo.Location = New System.Drawing.Point(144, 44)
        Me.ltitolo.Name = "ltitolo"
        Me.ltitolo.Size = New System.Drawing.Size(319, 52)
        Me.ltitolo.TabIndex = 1
        Me.ltitolo.Text = "Project Calculator"
        Me.ltitolo.Visible = False
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon2.Icon = CType(resources.GetObject("NotifyIcon2.Icon"), System.Drawing.Icon)
        Me.NotifyIcon2.Text = "Project Calculator"
        Me.NotifyIcon2.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RiavviaToolStripMenuItem, Me.VersionToolStripMenuItem, Me.SitoWebToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(120, 92)
        '
        'RiavviaToolStripMenuItem
        '
        Me.RiavviaToolStripMenuItem.Name = "RiavviaToolStripMenuItem"
        Me.RiavviaToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.RiavviaToolStripMenuItem.Text = "Reebot"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'SitoWebToolStripMenuItem
        '
        Me.SitoWebToolStripMenuItem.Name = "SitoWebToolStripMenuItem"
        Me.SitoWebToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.SitoWebToolStripMenuItem.Text = "Web site"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.EsciToolStripMenuItem.Text = "Exit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.CostantsToolStripMenuItem, Me.StrumentiToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(610, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem, Me.EsciToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CalculatorToolStripMenuItem.Text = "Simple Calculator"
        '
        'EsciToolStripMenuItem1
        '
        Me.EsciToolStripMenuItem1.Name = "EsciToolStripMenuItem1"
        Me.EsciToolStripMenuItem1.Size = New System.Drawing.Size(167, 22)
        Me.EsciToolStripMenuItem1.Text = "Exit"
        '
        'CostantsToolStripMenuItem
        '
        Me.CostantsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PiToolStripMenuItem, Me.AccelerationOfGravityToolStripMenuItem, Me.ConstantOfAvogadroToolStripMenuItem, Me.ConstantOfBoltzmannToolStripMenuItem, Me.ConstantOfFaradayToolStripMenuItem, Me.ConstantOfPlanckToolStripMenuItem, Me.MassOfTheElectronToolStripMenuItem, Me.MassOfTheProtonToolStripMenuItem, Me.MassOfTheNeutronToolStripMenuItem, Me.UnityOfAtomicMassToolStripMenuItem, Me.PermeabilityOfTheVoidToolStripMenuItem, Me.SpeedOfLightToolStripMenuItem, Me.TheUniversalConstantOfGravitationToolStripMenuItem})
        Me.CostantsToolStripMenuItem.Name = "CostantsToolStripMenuItem"
        Me.CostantsToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.CostantsToolStripMenuItem.Text = "Costants"
        '
        'PiToolStripMenuItem
        '
        Me.PiToolStripMenuItem.Image = CType(resources.GetObject("PiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PiToolStripMenuItem.Name = "PiToolStripMenuItem"
        Me.PiToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.PiToolStripMenuItem.Text = "Pi"
        '
        'AccelerationOfGravityToolStripMenuItem
        '
        Me.AccelerationOfGravityToolStripMenuItem.Name = "AccelerationOfGravityToolStripMenuItem"
        Me.AccelerationOfGravityToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.AccelerationOfGravityToolStripMenuItem.Text = "Acceleration of gravity"
        '
        'ConstantOfAvogadroToolStripMenuItem
        '
        Me.ConstantOfAvogadroToolStripMenuItem.Name = "ConstantOfAvogadroToolStripMenuItem"
        Me.ConstantOfAvogadroToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ConstantOfAvogadroToolStripMenuItem.Text = "Constant of Avogadro"
        '
        'ConstantOfBoltzmannToolStripMenuItem
        '
        Me.ConstantOfBoltzmannToolStripMenuItem.Name = "ConstantOfBoltzmannToolStripMenuItem"
        Me.ConstantOfBoltzmannToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ConstantOfBoltzmannToolStripMenuItem.Text = "Constant of Boltzmann"
        '
        'ConstantOfFaradayToolStripMenuItem
        '
        Me.ConstantOfFaradayToolStripMenuItem.Name = "ConstantOfFaradayToolStripMenuItem"
        Me.ConstantOfFaradayToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ConstantOfFaradayToolStripMenuItem.Text = "Constant of Faraday"
        '
        'ConstantOfPlanckToolStripMenuItem
        '
        Me.ConstantOfPlanckToolStripMenuItem.Name = "ConstantOfPlanckToolStripMenuItem"
        Me.ConstantOfPlanckToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ConstantOfPlanckToolStripMenuItem.Text = "Constant of planck"
        '
        'MassOfTheElectronToolStripMenuItem
        '
        Me.MassOfTheElectronToolStripMenuItem.Name = "MassOfTheElectronToolStripMenuItem"
        Me.MassOfTheElectronToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.MassOfTheElectronToolStripMenuItem.Text = "Mass of the electron"
        '
        'MassOfTheProtonToolStripMenuItem
        '
        Me.MassOfTheProtonToolStripMenuItem.Name = "MassOfTheProtonToolStripMenuItem"
        Me.MassOfTheProtonToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.MassOfTheProtonToolStripMenuItem.Text = "Mass of the proton"
        '
        'MassOfTheNeutronToolStripMenuItem
        '
        Me.MassOfTheNeutronToolStripMenuItem.Name = "MassOfTheNeutronToolStripMenuItem"
        Me.MassOfTheNeutronToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.MassOfTheNeutronToolStripMenuItem.Text = "Mass of the neutron"
        '
        'UnityOfAtomicMassToolStripMenuItem
        '
        Me.UnityOfAtomicMassToolStripMenuItem.Name = "UnityOfAtomicMassToolStripMenuItem"
        Me.UnityOfAtomicMassToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.UnityOfAtomicMassToolStripMenuItem.Text = "Unity of atomic mass"
        '
        'PermeabilityOfTheVoidToolStripMenuItem
        '
        Me.PermeabilityOfTheVoidToolStripMenuItem.Name = "PermeabilityOfTheVoidToolStripMenuItem"
        Me.PermeabilityOfTheVoidToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.PermeabilityOfTheVoidToolStripMenuItem.Text = "Permeability of the void"
        '
        'SpeedOfLightToolStripMenuItem
        '
        Me.SpeedOfLightToolStripMenuItem.Name = "SpeedOfLightToolStripMenuItem"
        Me.SpeedOfLightToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.SpeedOfLightToolStripMenuItem.Text = "Speed of light"
        '
        'TheUniversalConstantOfGravitationToolStripMenuItem
        '
        Me.TheUniversalConstantOfGravitationToolStripMenuItem.Name = "TheUniversalConstantOfGravitationToolStripMenuItem"
        Me.TheUniversalConstantOfGravitationToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.TheUniversalConstantOfGravitationToolStripMenuItem.Text = "The universal constant of gravitation"
        '
        'StrumentiToolStripMenuItem
        '
        Me.StrumentiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LaboratorioDelleFrazioniToolStripMenuItem, Me.LaboratoryOfTheEquationsToolStripMenuItem, Me.LaboratoryOfTheAnglesToolStripMenuItem, Me.DivisionToolStripMenuItem, Me.AnalisiNumericaToolStripMenuItem, Me.DecomposeANumberToolStripMenuItem, Me.CronosToolStripMenuItem, Me.CountDownToolStripMenuItem})
        Me.StrumentiToolStripMenuItem.Name = "StrumentiToolStripMenuItem"
        Me.StrumentiToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.StrumentiToolStripMenuItem.Text = "Tools"
        '
        'LaboratorioDelleFrazioniToolStripMenuItem
        '
        Me.LaboratorioDelleFrazioniToolStripMenuItem.Name = "LaboratorioDelleFrazioniToolStripMenuItem"
        Me.LaboratorioDelleFrazioniToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.LaboratorioDelleFrazioniToolStripMenuItem.Text = "Laboratory of the Fractions"
        '
        'LaboratoryOfTheEquationsToolStripMenuItem
        '
        Me.LaboratoryOfTheEquationsToolStripMenuItem.Name = "LaboratoryOfTheEquationsToolStripMenuItem"
        Me.LaboratoryOfTheEquationsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.LaboratoryOfTheEquationsToolStripMenuItem.Text = "Laboratory of the equations"
        '
        'LaboratoryOfTheAnglesToolStripMenuItem
        '
        Me.LaboratoryOfTheAnglesToolStripMenuItem.Name = "LaboratoryOfTheAnglesToolStripMenuItem"
        Me.LaboratoryOfTheAnglesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.LaboratoryOfTheAnglesToolStripMenuItem.Text = "Laboratory of the angles"
        '
        'DivisionToolStripMenuItem
        '
        Me.DivisionToolStripMenuItem.Name = "DivisionToolStripMenuItem"
        Me.DivisionToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DivisionToolStripMenuItem.Text = "Division"
        '
        'AnalisiNumericaToolStripMenuItem
        '
        Me.AnalisiNumericaToolStripMenuItem.Name = "AnalisiNumericaToolStripMenuItem"
        Me.AnalisiNumericaToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AnalisiNumericaToolStripMenuItem.Text = "Numerical Analisys"
        '
        'DecomposeANumberToolStripMenuItem
        '
        Me.DecomposeANumberToolStripMenuItem.Name = "DecomposeANumberToolStripMenuItem"
        Me.DecomposeANumberToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.DecomposeANumberToolStripMenuItem.Text = "Decompose a number"
        '
        'CronosToolStripMenuItem
        '
        Me.CronosToolStripMenuItem.Name = "CronosToolStripMenuItem"
        Me.CronosToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CronosToolStripMenuItem.Text = "Cronos"
        '
        'CountDownToolStripMenuItem
        '
        Me.CountDownToolStripMenuItem.Name = "CountDownToolStripMenuItem"
        Me.CountDownToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CountDownToolStripMenuItem.Text = "Count Down"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MarkAnErrorToolStripMenuItem, Me.CeckLatestVersionToolStripMenuItem, Me.LicenseToolStripMenuItem, Me.ReleasesNotesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'MarkAnErrorToolStripMenuItem
        '
        Me.MarkAnErrorToolStripMenuItem.Name = "MarkAnErrorToolStripMenuItem"
        Me.MarkAnErrorToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.MarkAnErrorToolStripMenuItem.Text = "Visit Web Site"
        '
        'CeckLatestVersionToolStripMenuItem
        '
        Me.CeckLatestVersionToolStripMenuItem.Name = "CeckLatestVersionToolStripMenuItem"
        Me.CeckLatestVersionToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CeckLatestVersionToolStripMenuItem.Text = "Ceck latest version"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.LicenseToolStripMenuItem.Text = "License"
        '
        'ReleasesNotesToolStripMenuItem
        '
        Me.ReleasesNotesToolStripMenuItem.Name = "ReleasesNotesToolStripMenuItem"
        Me.ReleasesNotesToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ReleasesNotesToolStripMenuItem.Text = "Releases Notes"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cshift)
        Me.GroupBox1.Controls.Add(Me.cquinti)
        Me.GroupBox1.Controls.Add(Me.cuguale)
        Me.GroupBox1.Controls.Add(Me.cresto)
        Me.GroupBox1.Controls.Add(Me.cangles)
        Me.GroupBox1.Controls.Add(Me.cenne)
        Me.GroupBox1.Controls.Add(Me.ccubo)
        Me.GroupBox1.Controls.Add(Me.cmcd)
        Me.GroupBox1.Controls.Add(Me.cdiv)
        Me.GroupBox1.Controls.Add(Me.cmcm)
        Me.GroupBox1.Controls.Add(Me.cmillesimi)
        Me.GroupBox1.Controls.Add(Me.ccentesimi)
        Me.GroupBox1.Controls.Add(Me.cunosux)
        Me.GroupBox1.Controls.Add(Me.cterzi)
        Me.GroupBox1.Controls.Add(Me.cc)
        Me.GroupBox1.Controls.Add(Me.cdecimi)
        Me.GroupBox1.Controls.Add(Me.cperc)
        Me.GroupBox1.Controls.Add(Me.crad)
        Me.GroupBox1.Controls.Add(Me.cmezzi)
        Me.GroupBox1.Controls.Add(Me.cquadrato)
        Me.GroupBox1.Controls.Add(Me.cradice)
        Me.GroupBox1.Controls.Add(Me.ccm)
        Me.GroupBox1.Controls.Add(Me.clog)
        Me.GroupBox1.Controls.Add(Me.cm2)
        Me.GroupBox1.Controls.Add(Me.cdivisione)
        Me.GroupBox1.Controls.Add(Me.cm)
        Me.GroupBox1.Controls.Add(Me.ctan)
        Me.GroupBox1.Controls.Add(Me.cmoltiplicazione)
        Me.GroupBox1.Controls.Add(Me.cmr)
        Me.GroupBox1.Controls.Add(Me.ccos)
        Me.GroupBox1.Controls.Add(Me.cscomp)
        Me.GroupBox1.Controls.Add(Me.cdifferenza)
        Me.GroupBox1.Controls.Add(Me.canalisi)
        Me.GroupBox1.Controls.Add(Me.csin)
        Me.GroupBox1.Controls.Add(Me.csomma)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 347)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "MAIN FUNCTIONS"
        '
        'cshift
        '
        Me.cshift.Location = New System.Drawing.Point(302, 19)
        Me.cshift.Name = "cshift"
        Me.cshift.Size = New System.Drawing.Size(68, 40)
        Me.cshift.TabIndex = 50
        Me.cshift.Text = "SHIFT"
        Me.cshift.UseVisualStyleBackColor = True
        '
        'cquinti
        '
        Me.cquinti.Location = New System.Drawing.Point(80, 251)
        Me.cquinti.Name = "cquinti"
        Me.cquinti.Size = New System.Drawing.Size(68, 40)
        Me.cquinti.TabIndex = 49
        Me.cquinti.Text = "x/5"
        Me.cquinti.UseVisualStyleBackColor = True
        '
        'cuguale
        '
        Me.cuguale.Location = New System.Drawing.Point(302, 297)
        Me.cuguale.Name = "cuguale"
        Me.cuguale.Size = New System.Drawing.Size(68, 40)
        Me.cuguale.TabIndex = 48
        Me.cuguale.Text = "="
        Me.cuguale.UseVisualStyleBackColor = True
        '
        'cresto
        '
        Me.cresto.Location = New System.Drawing.Point(6, 205)
        Me.cresto.Name = "cresto"
        Me.cresto.Size = New System.Drawing.Size(68, 40)
        Me.cresto.TabIndex = 45
        Me.cresto.Text = "mod"
        Me.cresto.UseVisualStyleBackColor = True
        '
        'cangles
        '
        Me.cangles.Location = New System.Drawing.Point(154, 297)
        Me.cangles.Name = "cangles"
        Me.cangles.Size = New System.Drawing.Size(68, 40)
        Me.cangles.TabIndex = 44
        Me.cangles.Text = "°"
        Me.cangles.UseVisualStyleBackColor = True
        '
        'cenne
        '
        Me.cenne.Location = New System.Drawing.Point(80, 19)
        Me.cenne.Name = "cenne"
        Me.cenne.Size = New System.Drawing.Size(68, 40)
        Me.cenne.TabIndex = 43
        Me.cenne.Text = "x^n"
        Me.cenne.UseVisualStyleBackColor = True
        '
        'ccubo
        '
        Me.ccubo.Location = New System.Drawing.Point(6, 297)
        Me.ccubo.Name = "ccubo"
        Me.ccubo.Size = New System.Drawing.Size(68, 40)
        Me.ccubo.TabIndex = 42
        Me.ccubo.Text = "x³"
        Me.ccubo.UseVisualStyleBackColor = True
        '
        'cmcd
        '
        Me.cmcd.Location = New System.Drawing.Point(228, 251)
        Me.cmcd.Name = "cmcd"
        Me.cmcd.Size = New System.Drawing.Size(68, 40)
        Me.cmcd.TabIndex = 16
        Me.cmcd.Text = "M.C.D."
        Me.cmcd.UseVisualStyleBackColor = True
        '
        'cdiv
        '
        Me.cdiv.Location = New System.Drawing.Point(154, 159)
        Me.cdiv.Name = "cdiv"
        Me.cdiv.Size = New System.Drawing.Size(68, 40)
        Me.cdiv.TabIndex = 2
        Me.cdiv.Text = "div"
        Me.cdiv.UseVisualStyleBackColor = True
        '
        'cmcm
        '
        Me.cmcm.Location = New System.Drawing.Point(228, 297)
        Me.cmcm.Name = "cmcm"
        Me.cmcm.Size = New System.Drawing.Size(68, 40)
        Me.cmcm.TabIndex = 23
        Me.cmcm.Text = "m.c.m."
        Me.cmcm.UseVisualStyleBackColor = True
        '
        'cmillesimi
        '
        Me.cmillesimi.Location = New System.Drawing.Point(154, 65)
        Me.cmillesimi.Name = "cmillesimi"
        Me.cmillesimi.Size = New System.Drawing.Size(68, 40)
        Me.cmillesimi.TabIndex = 29
        Me.cmillesimi.Text = "x / 1000"
        Me.cmillesimi.UseVisualStyleBackColor = True
        '
        'ccentesimi
        '
        Me.ccentesimi.Location = New System.Drawing.Point(154, 19)
        Me.ccentesimi.Name = "ccentesimi"
        Me.ccentesimi.Size = New System.Drawing.Size(68, 40)
        Me.ccentesimi.TabIndex = 22
        Me.ccentesimi.Text = "x / 100"
        Me.ccentesimi.UseVisualStyleBackColor = True
        '
        'cunosux
        '
        Me.cunosux.Location = New System.Drawing.Point(80, 111)
        Me.cunosux.Name = "cunosux"
        Me.cunosux.Size = New System.Drawing.Size(68, 40)
        Me.cunosux.TabIndex = 36
        Me.cunosux.Text = "1 / x"
        Me.cunosux.UseVisualStyleBackColor = True
        '
        'cterzi
        '
        Me.cterzi.Location = New System.Drawing.Point(80, 205)
        Me.cterzi.Name = "cterzi"
        Me.cterzi.Size = New System.Drawing.Size(68, 40)
        Me.cterzi.TabIndex = 8
        Me.cterzi.Text = "x / 3"
        Me.cterzi.UseVisualStyleBackColor = True
        '
        'cc
        '
        Me.cc.Location = New System.Drawing.Point(302, 251)
        Me.cc.Name = "cc"
        Me.cc.Size = New System.Drawing.Size(68, 40)
        Me.cc.TabIndex = 41
        Me.cc.Text = "C"
        Me.cc.UseVisualStyleBackColor = True
        '
        'cdecimi
        '
        Me.cdecimi.Location = New System.Drawing.Point(80, 297)
        Me.cdecimi.Name = "cdecimi"
        Me.cdecimi.Size = New System.Drawing.Size(68, 40)
        Me.cdecimi.TabIndex = 15
        Me.cdecimi.Text = "x / 10"
        Me.cdecimi.UseVisualStyleBackColor = True
        '
        'cperc
        '
        Me.cperc.Location = New System.Drawing.Point(228, 205)
        Me.cperc.Name = "cperc"
        Me.cperc.Size = New System.Drawing.Size(68, 40)
        Me.cperc.TabIndex = 38
        Me.cperc.Text = "%"
        Me.cperc.UseVisualStyleBackColor = True
        '
        'crad
        '
        Me.crad.Location = New System.Drawing.Point(154, 251)
        Me.crad.Name = "crad"
        Me.crad.Size = New System.Drawing.Size(68, 40)
        Me.crad.TabIndex = 37
        Me.crad.Text = "rad"
        Me.crad.UseVisualStyleBackColor = True
        '
        'cmezzi
        '
        Me.cmezzi.Location = New System.Drawing.Point(80, 159)
        Me.cmezzi.Name = "cmezzi"
        Me.cmezzi.Size = New System.Drawing.Size(68, 40)
        Me.cmezzi.TabIndex = 1
        Me.cmezzi.Text = "x / 2"
        Me.cmezzi.UseVisualStyleBackColor = True
        '
        'cquadrato
        '
        Me.cquadrato.Location = New System.Drawing.Point(6, 251)
        Me.cquadrato.Name = "cquadrato"
        Me.cquadrato.Size = New System.Drawing.Size(68, 40)
        Me.cquadrato.TabIndex = 35
        Me.cquadrato.Text = "x²"
        Me.cquadrato.UseVisualStyleBackColor = True
        '
        'cradice
        '
        Me.cradice.Location = New System.Drawing.Point(80, 65)
        Me.cradice.Name = "cradice"
        Me.cradice.Size = New System.Drawing.Size(68, 40)
        Me.cradice.TabIndex = 28
        Me.cradice.Text = "√x"
        Me.cradice.UseVisualStyleBackColor = True
        '
        'ccm
        '
        Me.ccm.Location = New System.Drawing.Point(302, 205)
        Me.ccm.Name = "ccm"
        Me.ccm.Size = New System.Drawing.Size(68, 40)
        Me.ccm.TabIndex = 34
        Me.ccm.Text = "CM"
        Me.ccm.UseVisualStyleBackColor = True
        '
        'clog
        '
        Me.clog.Location = New System.Drawing.Point(228, 159)
        Me.clog.Name = "clog"
        Me.clog.Size = New System.Drawing.Size(68, 40)
        Me.clog.TabIndex = 31
        Me.clog.Text = "log"
        Me.clog.UseVisualStyleBackColor = True
        '
        'cm2
        '
        Me.cm2.Location = New System.Drawing.Point(302, 111)
        Me.cm2.Name = "cm2"
        Me.cm2.Size = New System.Drawing.Size(68, 40)
        Me.cm2.TabIndex = 27
        Me.cm2.Text = "M2"
        Me.cm2.UseVisualStyleBackColor = True
        '
        'cdivisione
        '
        Me.cdivisione.Location = New System.Drawing.Point(6, 159)
        Me.cdivisione.Name = "cdivisione"
        Me.cdivisione.Size = New System.Drawing.Size(68, 40)
        Me.cdivisione.TabIndex = 21
        Me.cdivisione.Text = ":"
        Me.cdivisione.UseVisualStyleBackColor = True
        '
        'cm
        '
        Me.cm.Location = New System.Drawing.Point(302, 65)
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(68, 40)
        Me.cm.TabIndex = 20
        Me.cm.Text = "M"
        Me.cm.UseVisualStyleBackColor = True
        '
        'ctan
        '
        Me.ctan.Location = New System.Drawing.Point(228, 111)
        Me.ctan.Name = "ctan"
        Me.ctan.Size = New System.Drawing.Size(68, 40)
        Me.ctan.TabIndex = 17
        Me.ctan.Text = "tan"
        Me.ctan.UseVisualStyleBackColor = True
        '
        'cmoltiplicazione
        '
        Me.cmoltiplicazione.Location = New System.Drawing.Point(6, 111)
        Me.cmoltiplicazione.Name = "cmoltiplicazione"
        Me.cmoltiplicazione.Size = New System.Drawing.Size(68, 40)
        Me.cmoltiplicazione.TabIndex = 14
        Me.cmoltiplicazione.Text = "X"
        Me.cmoltiplicazione.UseVisualStyleBackColor = True
        '
        'cmr
        '
        Me.cmr.Location = New System.Drawing.Point(302, 159)
        Me.cmr.Name = "cmr"
        Me.cmr.Size = New System.Drawing.Size(68, 40)
        Me.cmr.TabIndex = 13
        Me.cmr.Text = "MR"
        Me.cmr.UseVisualStyleBackColor = True
        '
        'ccos
        '
        Me.ccos.Location = New System.Drawing.Point(228, 65)
        Me.ccos.Name = "ccos"
        Me.ccos.Size = New System.Drawing.Size(68, 40)
        Me.ccos.TabIndex = 10
        Me.ccos.Text = "cos"
        Me.ccos.UseVisualStyleBackColor = True
        '
        'cscomp
        '
        Me.cscomp.Location = New System.Drawing.Point(154, 111)
        Me.cscomp.Name = "cscomp"
        Me.cscomp.Size = New System.Drawing.Size(68, 40)
        Me.cscomp.TabIndex = 9
        Me.cscomp.Text = "scomp"
        Me.cscomp.UseVisualStyleBackColor = True
        '
        'cdifferenza
        '
        Me.cdifferenza.Location = New System.Drawing.Point(6, 65)
        Me.cdifferenza.Name = "cdifferenza"
        Me.cdifferenza.Size = New System.Drawing.Size(68, 40)
        Me.cdifferenza.TabIndex = 7
        Me.cdifferenza.Text = "-"
        Me.cdifferenza.UseVisualStyleBackColor = True
        '
        'canalisi
        '
        Me.canalisi.Location = New System.Drawing.Point(154, 205)
        Me.canalisi.Name = "canalisi"
        Me.canalisi.Size = New System.Drawing.Size(68, 40)
        Me.canalisi.TabIndex = 6
        Me.canalisi.Text = "prime"
        Me.canalisi.UseVisualStyleBackColor = True
        '
        'csin
        '
        Me.csin.Location = New System.Drawing.Point(228, 19)
        Me.csin.Name = "csin"
        Me.csin.Size = New System.Drawing.Size(68, 40)
        Me.csin.TabIndex = 3
        Me.csin.Text = "sin"
        Me.csin.UseVisualStyleBackColor = True
        '
        'csomma
        '
        Me.csomma.Location = New System.Drawing.Point(6, 19)
        Me.csomma.Name = "csomma"
        Me.csomma.Size = New System.Drawing.Size(68, 40)
        Me.csomma.TabIndex = 0
        Me.csomma.Text = "+"
        Me.csomma.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.czero)
        Me.GroupBox2.Controls.Add(Me.ctre)
        Me.GroupBox2.Controls.Add(Me.csei)
        Me.GroupBox2.Controls.Add(Me.cnove)
        Me.GroupBox2.Controls.Add(Me.cdue)
        Me.GroupBox2.Controls.Add(Me.ccinque)
        Me.GroupBox2.Controls.Add(Me.cotto)
        Me.GroupBox2.Controls.Add(Me.csette)
        Me.GroupBox2.Controls.Add(Me.cquattro)
        Me.GroupBox2.Controls.Add(Me.cuno)
        Me.GroupBox2.Location = New System.Drawing.Point(399, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(199, 172)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "NUMBERS"
        '
        'czero
        '
        Me.czero.Location = New System.Drawing.Point(6, 130)
        Me.czero.Name = "czero"
        Me.czero.Size = New System.Drawing.Size(186, 31)
        Me.czero.TabIndex = 10
        Me.czero.Text = "0"
        Me.czero.UseVisualStyleBackColor = True
        '
        'ctre
        '
        Me.ctre.Location = New System.Drawing.Point(134, 93)
        Me.ctre.Name = "ctre"
        Me.ctre.Size = New System.Drawing.Size(58, 31)
        Me.ctre.TabIndex = 9
        Me.ctre.Text = "3"
        Me.ctre.UseVisualStyleBackColor = True
        '
        'csei
        '
        Me.csei.Location = New System.Drawing.Point(134, 56)
        Me.csei.Name = "csei"
        Me.csei.Size = New System.Drawing.Size(58, 31)
        Me.csei.TabIndex = 8
        Me.csei.Text = "6"
        Me.csei.UseVisualStyleBackColor = True
        '
        'cnove
        '
        Me.cnove.Location = New System.Drawing.Point(134, 19)
        Me.cnove.Name = "cnove"
        Me.cnove.Size = New System.Drawing.Size(58, 31)
        Me.cnove.TabIndex = 7
        Me.cnove.Text = "9"
        Me.cnove.UseVisualStyleBackColor = True
        '
        'cdue
        '
        Me.cdue.Location = New System.Drawing.Point(70, 93)
        Me.cdue.Name = "cdue"
        Me.cdue.Size = New System.Drawing.Size(58, 31)
        Me.cdue.TabIndex = 6
        Me.cdue.Text = "2"
        Me.cdue.UseVisualStyleBackColor = True
        '
        'ccinque
        '
        Me.ccinque.Location = New System.Drawing.Point(70, 56)
        Me.ccinque.Name = "ccinque"
        Me.ccinque.Size = New System.Drawing.Size(58, 31)
        Me.ccinque.TabIndex = 5
        Me.ccinque.Text = "5"
        Me.ccinque.UseVisualStyleBackColor = True
        '
        'cotto
        '
        Me.cotto.Location = New System.Drawing.Point(70, 19)
        Me.cotto.Name = "cotto"
        Me.cotto.Size = New System.Drawing.Size(58, 31)
        Me.cotto.TabIndex = 4
        Me.cotto.Text = "8"
        Me.cotto.UseVisualStyleBackColor = True
        '
        'csette
        '
        Me.csette.Location = New System.Drawing.Point(6, 19)
        Me.csette.Name = "csette"
        Me.csette.Size = New System.Drawing.Size(58, 31)
        Me.csette.TabIndex = 3
        Me.csette.Text = "7"
        Me.csette.UseVisualStyleBackColor = True
        '
        'cquattro
        '
        Me.cquattro.Location = New System.Drawing.Point(6, 56)
        Me.cquattro.Name = "cquattro"
        Me.cquattro.Size = New System.Drawing.Size(58, 31)
        Me.cquattro.TabIndex = 2
        Me.cquattro.Text = "4"
        Me.cquattro.UseVisualStyleBackColor = True
        '
        'cuno
        '
        Me.cuno.Location = New System.Drawing.Point(6, 93)
        Me.cuno.Name = "cuno"
        Me.cuno.Size = New System.Drawing.Size(58, 31)
        Me.cuno.TabIndex = 1
        Me.cuno.Text = "1"
        Me.cuno.UseVisualStyleBackColor = True
        '
        'ginfo
        '
        Me.ginfo.Controls.Add(Me.linfo)
        Me.ginfo.Location = New System.Drawing.Point(401, 309)
        Me.ginfo.Name = "ginfo"
        Me.ginfo.Size = New System.Drawing.Size(197, 169)
        Me.ginfo.TabIndex = 6
        Me.ginfo.TabStop = False
        Me.ginfo.Text = "INFO"
        '
        'linfo
        '
        Me.linfo.Location = New System.Drawing.Point(6, 37)
        Me.linfo.Name = "linfo"
        Me.linfo.Size = New System.Drawing.Size(184, 122)
        Me.linfo.TabIndex = 0
        Me.linfo.Text = "Label1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'index
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 493)
        Me.Controls.Add(Me.ginfo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tuno)
        Me.Controls.Add(Me.ltitolo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "index"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ginfo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tuno As System.Windows.Forms.TextBox
    Friend WithEvents ltitolo As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents NotifyIcon2 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RiavviaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SitoWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrumentiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaboratorioDelleFrazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalisiNumericaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecomposeANumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarkAnErrorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CronosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents canalisi As System.Windows.Forms.Button
    Friend WithEvents csin As System.Windows.Forms.Button
    Friend WithEvents cdiv As System.Windows.Forms.Button
    Friend WithEvents cmezzi As System.Windows.Forms.Button
    Friend WithEvents csomma As System.Windows.Forms.Button
    Friend WithEvents cuguale As System.Windows.Forms.Button
    Friend WithEvents cresto As System.Windows.Forms.Button
    Friend WithEvents cangles As System.Windows.Forms.Button
    Friend WithEvents cenne As System.Windows.Forms.Button
    Friend WithEvents ccubo As System.Windows.Forms.Button
    Friend WithEvents cc As System.Windows.Forms.Button
    Friend WithEvents cperc As System.Windows.Forms.Button
    Friend WithEvents crad As System.Windows.Forms.Button
    Friend WithEvents cunosux As System.Windows.Forms.Button
    Friend WithEvents cquadrato As System.Windows.Forms.Button
    Friend WithEvents ccm As System.Windows.Forms.Button
    Friend WithEvents clog As System.Windows.Forms.Button
    Friend WithEvents cmillesimi As System.Windows.Forms.Button
    Friend WithEvents cradice As System.Windows.Forms.Button
    Friend WithEvents cm2 As System.Windows.Forms.Button
    Friend WithEvents cmcm As System.Windows.Forms.Button
    Friend WithEvents ccentesimi As System.Windows.Forms.Button
    Friend WithEvents cdivisione As System.Windows.Forms.Button
    Friend WithEvents cm As System.Windows.Forms.Button
    Friend WithEvents ctan As System.Windows.Forms.Button
    Friend WithEvents cmcd As System.Windows.Forms.Button
    Friend WithEvents cdecimi As System.Windows.Forms.Button
    Friend WithEvents cmoltiplicazione As System.Windows.Forms.Button
    Friend WithEvents cmr As System.Windows.Forms.Button
    Friend WithEvents ccos As System.Windows.Forms.Button
    Friend WithEvents cscomp As System.Windows.Forms.Button
    Friend WithEvents cterzi As System.Windows.Forms.Button
    Friend WithEvents cdifferenza As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents czero As System.Windows.Forms.Button
    Friend WithEvents ctre As System.Windows.Forms.Button
    Friend WithEvents csei As System.Windows.Forms.Button
    Friend WithEvents cnove As System.Windows.Forms.Button
    Friend WithEvents cdue As System.Windows.Forms.Button
    Friend WithEvents ccinque As System.Windows.Forms.Button
    Friend WithEvents cotto As System.Windows.Forms.Button
    Friend WithEvents csette As System.Windows.Forms.Button
    Friend WithEvents cquattro As System.Windows.Forms.Button
    Friend WithEvents cuno As System.Windows.Forms.Button
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TheUniversalConstantOfGravitationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeedOfLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PermeabilityOfTheVoidToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstantOfPlanckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccelerationOfGravityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstantOfAvogadroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstantOfBoltzmannToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstantOfFaradayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cquinti As System.Windows.Forms.Button
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivisionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cshift As System.Windows.Forms.Button
    Friend WithEvents LaboratoryOfTheAnglesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleasesNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ginfo As System.Windows.Forms.GroupBox
    Friend WithEvents linfo As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MassOfTheProtonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MassOfTheElectronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MassOfTheNeutronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnityOfAtomicMassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaboratoryOfTheEquationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CeckLatestVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
