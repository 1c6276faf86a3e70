<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class index
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MinimalControlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StandardControlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedControlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConstantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumeroDiNeperoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AccelerazioneDiGravitàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CostanteDiGravitazioneUniversaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CostanteDiPlankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CostanteDielettricaDelVuotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CaricaDellelettroneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassaElettroneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MassaProtoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NumericalAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LaboratoryOfTheFractionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CountDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CronosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckLatestVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisitTheWebSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.testo = New System.Windows.Forms.TextBox
        Me.ris = New System.Windows.Forms.Label
        Me.csomma = New System.Windows.Forms.Button
        Me.cdifferenza = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cpercentuale = New System.Windows.Forms.Button
        Me.ccancel = New System.Windows.Forms.Button
        Me.cm2 = New System.Windows.Forms.Button
        Me.cemme = New System.Windows.Forms.Button
        Me.clogaritmo = New System.Windows.Forms.Button
        Me.ccambia = New System.Windows.Forms.Button
        Me.cresto = New System.Windows.Forms.Button
        Me.cradcubica = New System.Windows.Forms.Button
        Me.ctangente = New System.Windows.Forms.Button
        Me.ccoseno = New System.Windows.Forms.Button
        Me.cseno = New System.Windows.Forms.Button
        Me.cradice = New System.Windows.Forms.Button
        Me.cxenne = New System.Windows.Forms.Button
        Me.ccubo = New System.Windows.Forms.Button
        Me.cquadrato = New System.Windows.Forms.Button
        Me.cinverso = New System.Windows.Forms.Button
        Me.cmillesimo = New System.Windows.Forms.Button
        Me.ccentesimo = New System.Windows.Forms.Button
        Me.cdecimo = New System.Windows.Forms.Button
        Me.cquinti = New System.Windows.Forms.Button
        Me.cterzi = New System.Windows.Forms.Button
        Me.cmezzo = New System.Windows.Forms.Button
        Me.cdivisione = New System.Windows.Forms.Button
        Me.cmoltiplicazione = New System.Windows.Forms.Button
        Me.cuguale = New System.Windows.Forms.Button
        Me.cnove = New System.Windows.Forms.Button
        Me.cquattro = New System.Windows.Forms.Button
        Me.cuno = New System.Windows.Forms.Button
        Me.cotto = New System.Windows.Forms.Button
        Me.csei = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cpunto = New System.Windows.Forms.Button
        Me.czero = New System.Windows.Forms.Button
        Me.csette = New System.Windows.Forms.Button
        Me.ccinque = New System.Windows.Forms.Button
        Me.cdue = New System.Windows.Forms.Button
        Me.ctre = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rradianti = New System.Windows.Forms.RadioButton
        Me.rgradi = New System.Windows.Forms.RadioButton
        Me.gavanzati = New System.Windows.Forms.GroupBox
        Me.cdiv = New System.Windows.Forms.Button
        Me.cscomp = New System.Windows.Forms.Button
        Me.canalisi = New System.Windows.Forms.Button
        Me.cavanti = New System.Windows.Forms.Button
        Me.cdietro = New System.Windows.Forms.Button
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.webads = New System.Windows.Forms.WebBrowser
        Me.DivisionToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnglesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EquationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GraphToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gavanzati.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConstantsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(447, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MinimalControlsToolStripMenuItem, Me.StandardControlsToolStripMenuItem, Me.AdvancedControlsToolStripMenuItem, Me.SaveLogToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MinimalControlsToolStripMenuItem
        '
        Me.MinimalControlsToolStripMenuItem.Name = "MinimalControlsToolStripMenuItem"
        Me.MinimalControlsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.MinimalControlsToolStripMenuItem.Text = "Minimal controls"
        '
        'StandardControlsToolStripMenuItem
        '
        Me.StandardControlsToolStripMenuItem.Name = "StandardControlsToolStripMenuItem"
        Me.StandardControlsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.StandardControlsToolStripMenuItem.Text = "Standard controls"
        '
        'AdvancedControlsToolStripMenuItem
        '
        Me.AdvancedControlsToolStripMenuItem.Name = "AdvancedControlsToolStripMenuItem"
        Me.AdvancedControlsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AdvancedControlsToolStripMenuItem.Text = "Advanced controls"
        '
        'SaveLogToolStripMenuItem
        '
        Me.SaveLogToolStripMenuItem.Name = "SaveLogToolStripMenuItem"
        Me.SaveLogToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SaveLogToolStripMenuItem.Text = "Save log"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ConstantsToolStripMenuItem
        '
        Me.ConstantsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PiToolStripMenuItem, Me.NumeroDiNeperoToolStripMenuItem, Me.VelToolStripMenuItem, Me.AccelerazioneDiGravitàToolStripMenuItem, Me.CostanteDiGravitazioneUniversaleToolStripMenuItem, Me.CostanteDiPlankToolStripMenuItem, Me.CostanteDielettricaDelVuotoToolStripMenuItem, Me.CaricaDellelettroneToolStripMenuItem, Me.MassaElettroneToolStripMenuItem, Me.MassaProtoneToolStripMenuItem})
        Me.ConstantsToolStripMenuItem.Name = "ConstantsToolStripMenuItem"
        Me.ConstantsToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ConstantsToolStripMenuItem.Text = "Costanti"
        '
        'PiToolStripMenuItem
        '
        Me.PiToolStripMenuItem.Name = "PiToolStripMenuItem"
        Me.PiToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.PiToolStripMenuItem.Text = "Pi greco"
        '
        'NumeroDiNeperoToolStripMenuItem
        '
        Me.NumeroDiNeperoToolStripMenuItem.Name = "NumeroDiNeperoToolStripMenuItem"
        Me.NumeroDiNeperoToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.NumeroDiNeperoToolStripMenuItem.Text = "Numero di Nepero"
        '
        'VelToolStripMenuItem
        '
        Me.VelToolStripMenuItem.Name = "VelToolStripMenuItem"
        Me.VelToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.VelToolStripMenuItem.Text = "Velocità della luce"
        '
        'AccelerazioneDiGravitàToolStripMenuItem
        '
        Me.AccelerazioneDiGravitàToolStripMenuItem.Name = "AccelerazioneDiGravitàToolStripMenuItem"
        Me.AccelerazioneDiGravitàToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.AccelerazioneDiGravitàToolStripMenuItem.Text = "Accelerazione di gravità"
        '
        'CostanteDiGravitazioneUniversaleToolStripMenuItem
        '
        Me.CostanteDiGravitazioneUniversaleToolStripMenuItem.Name = "CostanteDiGravitazioneUniversaleToolStripMenuItem"
        Me.CostanteDiGravitazioneUniversaleToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CostanteDiGravitazioneUniversaleToolStripMenuItem.Text = "Costante di gravitazione universale"
        '
        'CostanteDiPlankToolStripMenuItem
        '
        Me.CostanteDiPlankToolStripMenuItem.Name = "CostanteDiPlankToolStripMenuItem"
        Me.CostanteDiPlankToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CostanteDiPlankToolStripMenuItem.Text = "Costante di Planck"
        '
        'CostanteDielettricaDelVuotoToolStripMenuItem
        '
        Me.CostanteDielettricaDelVuotoToolStripMenuItem.Name = "CostanteDielettricaDelVuotoToolStripMenuItem"
        Me.CostanteDielettricaDelVuotoToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CostanteDielettricaDelVuotoToolStripMenuItem.Text = "Costante dielettrica del vuoto"
        '
        'CaricaDellelettroneToolStripMenuItem
        '
        Me.CaricaDellelettroneToolStripMenuItem.Name = "CaricaDellelettroneToolStripMenuItem"
        Me.CaricaDellelettroneToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CaricaDellelettroneToolStripMenuItem.Text = "Carica dell'elettrone"
        '
        'MassaElettroneToolStripMenuItem
        '
        Me.MassaElettroneToolStripMenuItem.Name = "MassaElettroneToolStripMenuItem"
        Me.MassaElettroneToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.MassaElettroneToolStripMenuItem.Text = "Massa elettrone"
        '
        'MassaProtoneToolStripMenuItem
        '
        Me.MassaProtoneToolStripMenuItem.Name = "MassaProtoneToolStripMenuItem"
        Me.MassaProtoneToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.MassaProtoneToolStripMenuItem.Text = "Massa protone"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreferencesToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnglesToolStripMenuItem, Me.DivisionToolToolStripMenuItem, Me.EquationsToolStripMenuItem, Me.GraphToolStripMenuItem, Me.NumericalAnalysisToolStripMenuItem, Me.LaboratoryOfTheFractionsToolStripMenuItem, Me.TimeToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'NumericalAnalysisToolStripMenuItem
        '
        Me.NumericalAnalysisToolStripMenuItem.Name = "NumericalAnalysisToolStripMenuItem"
        Me.NumericalAnalysisToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.NumericalAnalysisToolStripMenuItem.Text = "Numerical analysis"
        '
        'LaboratoryOfTheFractionsToolStripMenuItem
        '
        Me.LaboratoryOfTheFractionsToolStripMenuItem.Name = "LaboratoryOfTheFractionsToolStripMenuItem"
        Me.LaboratoryOfTheFractionsToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.LaboratoryOfTheFractionsToolStripMenuItem.Text = "Laboratory of the fractions"
        '
        'TimeToolStripMenuItem
        '
        Me.TimeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CountDownToolStripMenuItem, Me.CronosToolStripMenuItem})
        Me.TimeToolStripMenuItem.Name = "TimeToolStripMenuItem"
        Me.TimeToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.TimeToolStripMenuItem.Text = "Time"
        '
        'CountDownToolStripMenuItem
        '
        Me.CountDownToolStripMenuItem.Name = "CountDownToolStripMenuItem"
        Me.CountDownToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CountDownToolStripMenuItem.Text = "Count down"
        '
        'CronosToolStripMenuItem
        '
        Me.CronosToolStripMenuItem.Name = "CronosToolStripMenuItem"
        Me.CronosToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CronosToolStripMenuItem.Text = "Cronos"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckLatestVersionToolStripMenuItem, Me.ReportABugToolStripMenuItem, Me.LicenseToolStripMenuItem, Me.VisitTheWebSiteToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CheckLatestVersionToolStripMenuItem
        '
        Me.CheckLatestVersionToolStripMenuItem.Name = "CheckLatestVersionToolStripMenuItem"
        Me.CheckLatestVersionToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.CheckLatestVersionToolStripMenuItem.Text = "Check latest version"
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a bug"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.LicenseToolStripMenuItem.Text = "License"
        '
        'VisitTheWebSiteToolStripMenuItem
        '
        Me.VisitTheWebSiteToolStripMenuItem.Name = "VisitTheWebSiteToolStripMenuItem"
        Me.VisitTheWebSiteToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.VisitTheWebSiteToolStripMenuItem.Text = "Visit the web site"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'testo
        '
        Me.testo.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.testo.Location = New System.Drawing.Point(12, 82)
        Me.testo.Multiline = True
        Me.testo.Name = "testo"
        Me.testo.Size = New System.Drawing.Size(429, 30)
        Me.testo.TabIndex = 1
        Me.testo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ris
        '
        Me.ris.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ris.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ris.Location = New System.Drawing.Point(12, 52)
        Me.ris.Name = "ris"
        Me.ris.Size = New System.Drawing.Size(429, 27)
        Me.ris.TabIndex = 2
        Me.ris.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'csomma
        '
        Me.csomma.Location = New System.Drawing.Point(6, 19)
        Me.csomma.Name = "csomma"
        Me.csomma.Size = New System.Drawing.Size(44, 34)
        Me.csomma.TabIndex = 0
        Me.csomma.Text = "+"
        Me.csomma.UseVisualStyleBackColor = True
        '
        'cdifferenza
        '
        Me.cdifferenza.Location = New System.Drawing.Point(6, 59)
        Me.cdifferenza.Name = "cdifferenza"
        Me.cdifferenza.Size = New System.Drawing.Size(44, 34)
        Me.cdifferenza.TabIndex = 1
        Me.cdifferenza.Text = "-"
        Me.cdifferenza.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cpercentuale)
        Me.GroupBox1.Controls.Add(Me.ccancel)
        Me.GroupBox1.Controls.Add(Me.cm2)
        Me.GroupBox1.Controls.Add(Me.cemme)
        Me.GroupBox1.Controls.Add(Me.clogaritmo)
        Me.GroupBox1.Controls.Add(Me.ccambia)
        Me.GroupBox1.Controls.Add(Me.cresto)
        Me.GroupBox1.Controls.Add(Me.cradcubica)
        Me.GroupBox1.Controls.Add(Me.ctangente)
        Me.GroupBox1.Controls.Add(Me.ccoseno)
        Me.GroupBox1.Controls.Add(Me.cseno)
        Me.GroupBox1.Controls.Add(Me.cradice)
        Me.GroupBox1.Controls.Add(Me.cxenne)
        Me.GroupBox1.Controls.Add(Me.ccubo)
        Me.GroupBox1.Controls.Add(Me.cquadrato)
        Me.GroupBox1.Controls.Add(Me.cinverso)
        Me.GroupBox1.Controls.Add(Me.cmillesimo)
        Me.GroupBox1.Controls.Add(Me.ccentesimo)
        Me.GroupBox1.Controls.Add(Me.cdecimo)
        Me.GroupBox1.Controls.Add(Me.cquinti)
        Me.GroupBox1.Controls.Add(Me.cterzi)
        Me.GroupBox1.Controls.Add(Me.cmezzo)
        Me.GroupBox1.Controls.Add(Me.cdivisione)
        Me.GroupBox1.Controls.Add(Me.cmoltiplicazione)
        Me.GroupBox1.Controls.Add(Me.cuguale)
        Me.GroupBox1.Controls.Add(Me.cdifferenza)
        Me.GroupBox1.Controls.Add(Me.csomma)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 265)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "STANDARD"
        '
        'cpercentuale
        '
        Me.cpercentuale.Location = New System.Drawing.Point(206, 58)
        Me.cpercentuale.Name = "cpercentuale"
        Me.cpercentuale.Size = New System.Drawing.Size(44, 34)
        Me.cpercentuale.TabIndex = 31
        Me.cpercentuale.Text = "%"
        Me.cpercentuale.UseVisualStyleBackColor = True
        '
        'ccancel
        '
        Me.ccancel.Location = New System.Drawing.Point(206, 177)
        Me.ccancel.Name = "ccancel"
        Me.ccancel.Size = New System.Drawing.Size(44, 34)
        Me.ccancel.TabIndex = 32
        Me.ccancel.Text = "C"
        Me.ccancel.UseVisualStyleBackColor = True
        '
        'cm2
        '
        Me.cm2.Location = New System.Drawing.Point(206, 139)
        Me.cm2.Name = "cm2"
        Me.cm2.Size = New System.Drawing.Size(44, 34)
        Me.cm2.TabIndex = 27
        Me.cm2.Text = "M2"
        Me.cm2.UseVisualStyleBackColor = True
        '
        'cemme
        '
        Me.cemme.Location = New System.Drawing.Point(206, 99)
        Me.cemme.Name = "cemme"
        Me.cemme.Size = New System.Drawing.Size(44, 34)
        Me.cemme.TabIndex = 31
        Me.cemme.Text = "M"
        Me.cemme.UseVisualStyleBackColor = True
        '
        'clogaritmo
        '
        Me.clogaritmo.Location = New System.Drawing.Point(206, 19)
        Me.clogaritmo.Name = "clogaritmo"
        Me.clogaritmo.Size = New System.Drawing.Size(44, 34)
        Me.clogaritmo.TabIndex = 20
        Me.clogaritmo.Text = "log x"
        Me.clogaritmo.UseVisualStyleBackColor = True
        '
        'ccambia
        '
        Me.ccambia.Location = New System.Drawing.Point(156, 219)
        Me.ccambia.Name = "ccambia"
        Me.ccambia.Size = New System.Drawing.Size(94, 34)
        Me.ccambia.TabIndex = 25
        Me.ccambia.Text = "SHIFT"
        Me.ccambia.UseVisualStyleBackColor = True
        '
        'cresto
        '
        Me.cresto.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cresto.Location = New System.Drawing.Point(6, 179)
        Me.cresto.Name = "cresto"
        Me.cresto.Size = New System.Drawing.Size(44, 34)
        Me.cresto.TabIndex = 22
        Me.cresto.Text = "x mod y"
        Me.cresto.UseVisualStyleBackColor = True
        '
        'cradcubica
        '
        Me.cradcubica.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cradcubica.Location = New System.Drawing.Point(156, 58)
        Me.cradcubica.Name = "cradcubica"
        Me.cradcubica.Size = New System.Drawing.Size(44, 34)
        Me.cradcubica.TabIndex = 21
        Me.cradcubica.Text = "∛x"
        Me.cradcubica.UseVisualStyleBackColor = True
        '
        'ctangente
        '
        Me.ctangente.Location = New System.Drawing.Point(156, 179)
        Me.ctangente.Name = "ctangente"
        Me.ctangente.Size = New System.Drawing.Size(44, 34)
        Me.ctangente.TabIndex = 19
        Me.ctangente.Text = "tan x"
        Me.ctangente.UseVisualStyleBackColor = True
        '
        'ccoseno
        '
        Me.ccoseno.Location = New System.Drawing.Point(156, 139)
        Me.ccoseno.Name = "ccoseno"
        Me.ccoseno.Size = New System.Drawing.Size(44, 34)
        Me.ccoseno.TabIndex = 18
        Me.ccoseno.Text = "cos x"
        Me.ccoseno.UseVisualStyleBackColor = True
        '
        'cseno
        '
        Me.cseno.Location = New System.Drawing.Point(156, 99)
        Me.cseno.Name = "cseno"
        Me.cseno.Size = New System.Drawing.Size(44, 34)
        Me.cseno.TabIndex = 17
        Me.cseno.Text = "sin x"
        Me.cseno.UseVisualStyleBackColor = True
        '
        'cradice
        '
        Me.cradice.Location = New System.Drawing.Point(156, 19)
        Me.cradice.Name = "cradice"
        Me.cradice.Size = New System.Drawing.Size(44, 34)
        Me.cradice.TabIndex = 16
        Me.cradice.Text = "√x"
        Me.cradice.UseVisualStyleBackColor = True
        '
        'cxenne
        '
        Me.cxenne.Location = New System.Drawing.Point(106, 179)
        Me.cxenne.Name = "cxenne"
        Me.cxenne.Size = New System.Drawing.Size(44, 34)
        Me.cxenne.TabIndex = 15
        Me.cxenne.Text = "x^n"
        Me.cxenne.UseVisualStyleBackColor = True
        '
        'ccubo
        '
        Me.ccubo.Location = New System.Drawing.Point(106, 139)
        Me.ccubo.Name = "ccubo"
        Me.ccubo.Size = New System.Drawing.Size(44, 34)
        Me.ccubo.TabIndex = 14
        Me.ccubo.Text = "x³"
        Me.ccubo.UseVisualStyleBackColor = True
        '
        'cquadrato
        '
        Me.cquadrato.Location = New System.Drawing.Point(106, 99)
        Me.cquadrato.Name = "cquadrato"
        Me.cquadrato.Size = New System.Drawing.Size(44, 34)
        Me.cquadrato.TabIndex = 13
        Me.cquadrato.Text = "x²"
        Me.cquadrato.UseVisualStyleBackColor = True
        '
        'cinverso
        '
        Me.cinverso.Location = New System.Drawing.Point(106, 59)
        Me.cinverso.Name = "cinverso"
        Me.cinverso.Size = New System.Drawing.Size(44, 34)
        Me.cinverso.TabIndex = 12
        Me.cinverso.Text = "1/x"
        Me.cinverso.UseVisualStyleBackColor = True
        '
        'cmillesimo
        '
        Me.cmillesimo.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmillesimo.Location = New System.Drawing.Point(106, 19)
        Me.cmillesimo.Name = "cmillesimo"
        Me.cmillesimo.Size = New System.Drawing.Size(44, 34)
        Me.cmillesimo.TabIndex = 11
        Me.cmillesimo.Text = "n/1000"
        Me.cmillesimo.UseVisualStyleBackColor = True
        '
        'ccentesimo
        '
        Me.ccentesimo.Location = New System.Drawing.Point(56, 179)
        Me.ccentesimo.Name = "ccentesimo"
        Me.ccentesimo.Size = New System.Drawing.Size(44, 34)
        Me.ccentesimo.TabIndex = 10
        Me.ccentesimo.Text = "n/100"
        Me.ccentesimo.UseVisualStyleBackColor = True
        '
        'cdecimo
        '
        Me.cdecimo.Location = New System.Drawing.Point(56, 139)
        Me.cdecimo.Name = "cdecimo"
        Me.cdecimo.Size = New System.Drawing.Size(44, 34)
        Me.cdecimo.TabIndex = 9
        Me.cdecimo.Text = "n/10"
        Me.cdecimo.UseVisualStyleBackColor = True
        '
        'cquinti
        '
        Me.cquinti.Location = New System.Drawing.Point(56, 99)
        Me.cquinti.Name = "cquinti"
        Me.cquinti.Size = New System.Drawing.Size(44, 34)
        Me.cquinti.TabIndex = 8
        Me.cquinti.Text = "n/5"
        Me.cquinti.UseVisualStyleBackColor = True
        '
        'cterzi
        '
        Me.cterzi.Location = New System.Drawing.Point(56, 59)
        Me.cterzi.Name = "cterzi"
        Me.cterzi.Size = New System.Drawing.Size(44, 34)
        Me.cterzi.TabIndex = 7
        Me.cterzi.Text = "n/3"
        Me.cterzi.UseVisualStyleBackColor = True
        '
        'cmezzo
        '
        Me.cmezzo.Location = New System.Drawing.Point(56, 19)
        Me.cmezzo.Name = "cmezzo"
        Me.cmezzo.Size = New System.Drawing.Size(44, 34)
        Me.cmezzo.TabIndex = 6
        Me.cmezzo.Text = "n/2"
        Me.cmezzo.UseVisualStyleBackColor = True
        '
        'cdivisione
        '
        Me.cdivisione.Location = New System.Drawing.Point(6, 139)
        Me.cdivisione.Name = "cdivisione"
        Me.cdivisione.Size = New System.Drawing.Size(44, 34)
        Me.cdivisione.TabIndex = 4
        Me.cdivisione.Text = ":"
        Me.cdivisione.UseVisualStyleBackColor = True
        '
        'cmoltiplicazione
        '
        Me.cmoltiplicazione.Location = New System.Drawing.Point(6, 99)
        Me.cmoltiplicazione.Name = "cmoltiplicazione"
        Me.cmoltiplicazione.Size = New System.Drawing.Size(44, 34)
        Me.cmoltiplicazione.TabIndex = 3
        Me.cmoltiplicazione.Text = "X"
        Me.cmoltiplicazione.UseVisualStyleBackColor = True
        '
        'cuguale
        '
        Me.cuguale.Location = New System.Drawing.Point(6, 219)
        Me.cuguale.Name = "cuguale"
        Me.cuguale.Size = New System.Drawing.Size(144, 34)
        Me.cuguale.TabIndex = 2
        Me.cuguale.Text = "="
        Me.cuguale.UseVisualStyleBackColor = True
        '
        'cnove
        '
        Me.cnove.Location = New System.Drawing.Point(106, 19)
        Me.cnove.Name = "cnove"
        Me.cnove.Size = New System.Drawing.Size(44, 34)
        Me.cnove.TabIndex = 29
        Me.cnove.Text = "9"
        Me.cnove.UseVisualStyleBackColor = True
        '
        'cquattro
        '
        Me.cquattro.Location = New System.Drawing.Point(6, 59)
        Me.cquattro.Name = "cquattro"
        Me.cquattro.Size = New System.Drawing.Size(44, 34)
        Me.cquattro.TabIndex = 28
        Me.cquattro.Text = "4"
        Me.cquattro.UseVisualStyleBackColor = True
        '
        'cuno
        '
        Me.cuno.Location = New System.Drawing.Point(6, 99)
        Me.cuno.Name = "cuno"
        Me.cuno.Size = New System.Drawing.Size(44, 34)
        Me.cuno.TabIndex = 26
        Me.cuno.Text = "1"
        Me.cuno.UseVisualStyleBackColor = True
        '
        'cotto
        '
        Me.cotto.Location = New System.Drawing.Point(56, 19)
        Me.cotto.Name = "cotto"
        Me.cotto.Size = New System.Drawing.Size(44, 34)
        Me.cotto.TabIndex = 24
        Me.cotto.Text = "8"
        Me.cotto.UseVisualStyleBackColor = True
        '
        'csei
        '
        Me.csei.Location = New System.Drawing.Point(106, 59)
        Me.csei.Name = "csei"
        Me.csei.Size = New System.Drawing.Size(44, 34)
        Me.csei.TabIndex = 23
        Me.csei.Text = "6"
        Me.csei.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cpunto)
        Me.GroupBox2.Controls.Add(Me.czero)
        Me.GroupBox2.Controls.Add(Me.cuno)
        Me.GroupBox2.Controls.Add(Me.csette)
        Me.GroupBox2.Controls.Add(Me.cnove)
        Me.GroupBox2.Controls.Add(Me.ccinque)
        Me.GroupBox2.Controls.Add(Me.cdue)
        Me.GroupBox2.Controls.Add(Me.ctre)
        Me.GroupBox2.Controls.Add(Me.cquattro)
        Me.GroupBox2.Controls.Add(Me.csei)
        Me.GroupBox2.Controls.Add(Me.cotto)
        Me.GroupBox2.Location = New System.Drawing.Point(279, 118)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(162, 183)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "NUMBERS"
        '
        'cpunto
        '
        Me.cpunto.Location = New System.Drawing.Point(106, 139)
        Me.cpunto.Name = "cpunto"
        Me.cpunto.Size = New System.Drawing.Size(44, 34)
        Me.cpunto.TabIndex = 36
        Me.cpunto.Text = "."
        Me.cpunto.UseVisualStyleBackColor = True
        '
        'czero
        '
        Me.czero.Location = New System.Drawing.Point(6, 139)
        Me.czero.Name = "czero"
        Me.czero.Size = New System.Drawing.Size(94, 34)
        Me.czero.TabIndex = 35
        Me.czero.Text = "0"
        Me.czero.UseVisualStyleBackColor = True
        '
        'csette
        '
        Me.csette.Location = New System.Drawing.Point(6, 19)
        Me.csette.Name = "csette"
        Me.csette.Size = New System.Drawing.Size(44, 34)
        Me.csette.TabIndex = 32
        Me.csette.Text = "7"
        Me.csette.UseVisualStyleBackColor = True
        '
        'ccinque
        '
        Me.ccinque.Location = New System.Drawing.Point(56, 59)
        Me.ccinque.Name = "ccinque"
        Me.ccinque.Size = New System.Drawing.Size(44, 34)
        Me.ccinque.TabIndex = 34
        Me.ccinque.Text = "5"
        Me.ccinque.UseVisualStyleBackColor = True
        '
        'cdue
        '
        Me.cdue.Location = New System.Drawing.Point(56, 99)
        Me.cdue.Name = "cdue"
        Me.cdue.Size = New System.Drawing.Size(44, 34)
        Me.cdue.TabIndex = 33
        Me.cdue.Text = "2"
        Me.cdue.UseVisualStyleBackColor = True
        '
        'ctre
        '
        Me.ctre.Location = New System.Drawing.Point(106, 99)
        Me.ctre.Name = "ctre"
        Me.ctre.Size = New System.Drawing.Size(44, 34)
        Me.ctre.TabIndex = 31
        Me.ctre.Text = "3"
        Me.ctre.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rradianti)
        Me.GroupBox3.Controls.Add(Me.rgradi)
        Me.GroupBox3.Location = New System.Drawing.Point(285, 307)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(156, 76)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ANGLES MODE"
        '
        'rradianti
        '
        Me.rradianti.AutoSize = True
        Me.rradianti.Location = New System.Drawing.Point(50, 47)
        Me.rradianti.Name = "rradianti"
        Me.rradianti.Size = New System.Drawing.Size(76, 17)
        Me.rradianti.TabIndex = 1
        Me.rradianti.Text = "RADIANTI"
        Me.rradianti.UseVisualStyleBackColor = True
        '
        'rgradi
        '
        Me.rgradi.AutoSize = True
        Me.rgradi.Checked = True
        Me.rgradi.Location = New System.Drawing.Point(50, 19)
        Me.rgradi.Name = "rgradi"
        Me.rgradi.Size = New System.Drawing.Size(59, 17)
        Me.rgradi.TabIndex = 0
        Me.rgradi.TabStop = True
        Me.rgradi.Text = "GRADI"
        Me.rgradi.UseVisualStyleBackColor = True
        '
        'gavanzati
        '
        Me.gavanzati.Controls.Add(Me.cdiv)
        Me.gavanzati.Controls.Add(Me.cscomp)
        Me.gavanzati.Controls.Add(Me.canalisi)
        Me.gavanzati.Controls.Add(Me.cavanti)
        Me.gavanzati.Controls.Add(Me.cdietro)
        Me.gavanzati.Location = New System.Drawing.Point(447, 118)
        Me.gavanzati.Name = "gavanzati"
        Me.gavanzati.Size = New System.Drawing.Size(174, 265)
        Me.gavanzati.TabIndex = 32
        Me.gavanzati.TabStop = False
        Me.gavanzati.Text = "ADVANCED"
        Me.gavanzati.Visible = False
        '
        'cdiv
        '
        Me.cdiv.Location = New System.Drawing.Point(53, 113)
        Me.cdiv.Name = "cdiv"
        Me.cdiv.Size = New System.Drawing.Size(68, 40)
        Me.cdiv.TabIndex = 39
        Me.cdiv.Text = "div"
        Me.cdiv.UseVisualStyleBackColor = True
        '
        'cscomp
        '
        Me.cscomp.Location = New System.Drawing.Point(53, 65)
        Me.cscomp.Name = "cscomp"
        Me.cscomp.Size = New System.Drawing.Size(68, 40)
        Me.cscomp.TabIndex = 41
        Me.cscomp.Text = "scomp"
        Me.cscomp.UseVisualStyleBackColor = True
        '
        'canalisi
        '
        Me.canalisi.Location = New System.Drawing.Point(53, 159)
        Me.canalisi.Name = "canalisi"
        Me.canalisi.Size = New System.Drawing.Size(68, 40)
        Me.canalisi.TabIndex = 40
        Me.canalisi.Text = "prime"
        Me.canalisi.UseVisualStyleBackColor = True
        '
        'cavanti
        '
        Me.cavanti.Enabled = False
        Me.cavanti.Location = New System.Drawing.Point(86, 18)
        Me.cavanti.Name = "cavanti"
        Me.cavanti.Size = New System.Drawing.Size(74, 34)
        Me.cavanti.TabIndex = 38
        Me.cavanti.Text = ">"
        Me.cavanti.UseVisualStyleBackColor = True
        '
        'cdietro
        '
        Me.cdietro.Enabled = False
        Me.cdietro.Location = New System.Drawing.Point(6, 18)
        Me.cdietro.Name = "cdietro"
        Me.cdietro.Size = New System.Drawing.Size(74, 34)
        Me.cdietro.TabIndex = 37
        Me.cdietro.Text = "<"
        Me.cdietro.UseVisualStyleBackColor = True
        '
        'webads
        '
        Me.webads.Location = New System.Drawing.Point(0, 389)
        Me.webads.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webads.Name = "webads"
        Me.webads.ScrollBarsEnabled = False
        Me.webads.Size = New System.Drawing.Size(447, 55)
        Me.webads.TabIndex = 33
        '
        'DivisionToolToolStripMenuItem
        '
        Me.DivisionToolToolStripMenuItem.Name = "DivisionToolToolStripMenuItem"
        Me.DivisionToolToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.DivisionToolToolStripMenuItem.Text = "Division"
        '
        'AnglesToolStripMenuItem
        '
        Me.AnglesToolStripMenuItem.Name = "AnglesToolStripMenuItem"
        Me.AnglesToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.AnglesToolStripMenuItem.Text = "Angles"
        '
        'EquationsToolStripMenuItem
        '
        Me.EquationsToolStripMenuItem.Name = "EquationsToolStripMenuItem"
        Me.EquationsToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.EquationsToolStripMenuItem.Text = "Equations"
        '
        'GraphToolStripMenuItem
        '
        Me.GraphToolStripMenuItem.Name = "GraphToolStripMenuItem"
        Me.GraphToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.GraphToolStripMenuItem.Text = "Graph"
        '
        'index
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 450)
        Me.Controls.Add(Me.webads)
        Me.Controls.Add(Me.gavanzati)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ris)
        Me.Controls.Add(Me.testo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "index"
        Me.Opacity = 0.95
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gavanzati.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitTheWebSiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckLatestVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardControlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedControlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents testo As System.Windows.Forms.TextBox
    Friend WithEvents ris As System.Windows.Forms.Label
    Friend WithEvents VelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccelerazioneDiGravitàToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostanteDiGravitazioneUniversaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostanteDiPlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumeroDiNeperoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostanteDielettricaDelVuotoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaricaDellelettroneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MassaElettroneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MassaProtoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents csomma As System.Windows.Forms.Button
    Friend WithEvents cdifferenza As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cuguale As System.Windows.Forms.Button
    Friend WithEvents cdivisione As System.Windows.Forms.Button
    Friend WithEvents cmoltiplicazione As System.Windows.Forms.Button
    Friend WithEvents cnove As System.Windows.Forms.Button
    Friend WithEvents cquattro As System.Windows.Forms.Button
    Friend WithEvents cm2 As System.Windows.Forms.Button
    Friend WithEvents cuno As System.Windows.Forms.Button
    Friend WithEvents ccambia As System.Windows.Forms.Button
    Friend WithEvents cotto As System.Windows.Forms.Button
    Friend WithEvents csei As System.Windows.Forms.Button
    Friend WithEvents cresto As System.Windows.Forms.Button
    Friend WithEvents cradcubica As System.Windows.Forms.Button
    Friend WithEvents clogaritmo As System.Windows.Forms.Button
    Friend WithEvents ctangente As System.Windows.Forms.Button
    Friend WithEvents ccoseno As System.Windows.Forms.Button
    Friend WithEvents cseno As System.Windows.Forms.Button
    Friend WithEvents cradice As System.Windows.Forms.Button
    Friend WithEvents cxenne As System.Windows.Forms.Button
    Friend WithEvents ccubo As System.Windows.Forms.Button
    Friend WithEvents cquadrato As System.Windows.Forms.Button
    Friend WithEvents cinverso As System.Windows.Forms.Button
    Friend WithEvents cmillesimo As System.Windows.Forms.Button
    Friend WithEvents ccentesimo As System.Windows.Forms.Button
    Friend WithEvents cdecimo As System.Windows.Forms.Button
    Friend WithEvents cquinti As System.Windows.Forms.Button
    Friend WithEvents cterzi As System.Windows.Forms.Button
    Friend WithEvents cmezzo As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ccinque As System.Windows.Forms.Button
    Friend WithEvents cdue As System.Windows.Forms.Button
    Friend WithEvents csette As System.Windows.Forms.Button
    Friend WithEvents ctre As System.Windows.Forms.Button
    Friend WithEvents czero As System.Windows.Forms.Button
    Friend WithEvents cpunto As System.Windows.Forms.Button
    Friend WithEvents cpercentuale As System.Windows.Forms.Button
    Friend WithEvents ccancel As System.Windows.Forms.Button
    Friend WithEvents cemme As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rradianti As System.Windows.Forms.RadioButton
    Friend WithEvents rgradi As System.Windows.Forms.RadioButton
    Friend WithEvents gavanzati As System.Windows.Forms.GroupBox
    Friend WithEvents cavanti As System.Windows.Forms.Button
    Friend WithEvents cdietro As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cdiv As System.Windows.Forms.Button
    Friend WithEvents cscomp As System.Windows.Forms.Button
    Friend WithEvents canalisi As System.Windows.Forms.Button
    Friend WithEvents webads As System.Windows.Forms.WebBrowser
    Friend WithEvents NumericalAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaboratoryOfTheFractionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CronosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimalControlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnglesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DivisionToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
