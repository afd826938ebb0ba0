Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PanelSLA = New System.Windows.Forms.Panel()
        Me.Panel_RECHNER = New System.Windows.Forms.Panel()
        Me.lblCOPYRIGHT_RECHNER = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblAnfahrtskosten = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblLaufzeitBUSINESS = New System.Windows.Forms.Label()
        Me.lblLaufzeitSTANDARD = New System.Windows.Forms.Label()
        Me.lblLaufzeitECO = New System.Windows.Forms.Label()
        Me.lblGesamtBUSINESS = New System.Windows.Forms.Label()
        Me.lblGesamtSTANDARD = New System.Windows.Forms.Label()
        Me.lblGesamtECO = New System.Windows.Forms.Label()
        Me.lblOptionenBUSINESS = New System.Windows.Forms.Label()
        Me.lblOptionenSTANDARD = New System.Windows.Forms.Label()
        Me.lblOptionenECO = New System.Windows.Forms.Label()
        Me.lblGrundkostenBUSINESS = New System.Windows.Forms.Label()
        Me.lblGrundkostenSTANDARD = New System.Windows.Forms.Label()
        Me.lblGrundkostenECO = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblVA24hSTANDARD = New System.Windows.Forms.Label()
        Me.lblServiceeinheit = New System.Windows.Forms.Label()
        Me.lblSecuritypaketECOEUR = New System.Windows.Forms.Label()
        Me.lblMarge = New System.Windows.Forms.Label()
        Me.tbMarge = New System.Windows.Forms.TrackBar()
        Me.BoxLaufzeit = New System.Windows.Forms.GroupBox()
        Me.RadioLaufzeit60 = New System.Windows.Forms.RadioButton()
        Me.RadioLaufzeit48 = New System.Windows.Forms.RadioButton()
        Me.RadioLaufzeit36 = New System.Windows.Forms.RadioButton()
        Me.RadioLaufzeit24 = New System.Windows.Forms.RadioButton()
        Me.RadioLaufzeit12 = New System.Windows.Forms.RadioButton()
        Me.BoxAnfahrt = New System.Windows.Forms.GroupBox()
        Me.RadioAnfahrt100 = New System.Windows.Forms.RadioButton()
        Me.RadioAnfahrt50 = New System.Windows.Forms.RadioButton()
        Me.RadioAnfahrt25km = New System.Windows.Forms.RadioButton()
        Me.CheckSecurityECO = New System.Windows.Forms.CheckBox()
        Me.CheckVerfügbarkeit247 = New System.Windows.Forms.CheckBox()
        Me.CheckVerfügbarkeitWEF = New System.Windows.Forms.CheckBox()
        Me.CheckErsatzECO = New System.Windows.Forms.CheckBox()
        Me.lblErsatzECOEUR = New System.Windows.Forms.Label()
        Me.txtErsatzECO = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtErsatzBUSINESS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHardware = New System.Windows.Forms.TextBox()
        Me.Reiter_HILFE = New System.Windows.Forms.Label()
        Me.Reiter_DRUCKEN = New System.Windows.Forms.Label()
        Me.Reiter_KONFIGURATION = New System.Windows.Forms.Label()
        Me.Reiter_RECHNER = New System.Windows.Forms.Label()
        Me.PanelHILFE = New System.Windows.Forms.Panel()
        Me.ButtonSLA_UEBERSICHT = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblCOPYRIGHT_HILFE = New System.Windows.Forms.Label()
        Me.Panel_DRUCKEN = New System.Windows.Forms.Panel()
        Me.lblCOPYRIGHT_DRUCKEN = New System.Windows.Forms.Label()
        Me.DruckBox = New System.Windows.Forms.GroupBox()
        Me.CheckDruckECO = New System.Windows.Forms.CheckBox()
        Me.CheckDruckBUSINESS = New System.Windows.Forms.CheckBox()
        Me.CheckDruckSTANDARD = New System.Windows.Forms.CheckBox()
        Me.but_Drucken = New System.Windows.Forms.Button()
        Me.Panel_KONFIGURATION = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblCOPYRIGHT_KONFIGURATION = New System.Windows.Forms.Label()
        Me.button_DefaultWerte = New System.Windows.Forms.Button()
        Me.BoxErweiterteOptionen = New System.Windows.Forms.GroupBox()
        Me.lblAngebotSubventionierungProzent = New System.Windows.Forms.Label()
        Me.txtAngebotsSubventionierung = New System.Windows.Forms.TextBox()
        Me.checkAngebotSubventionierung = New System.Windows.Forms.CheckBox()
        Me.lblLaufzeitProzent = New System.Windows.Forms.Label()
        Me.txtProzentLaufzeitRabatt = New System.Windows.Forms.TextBox()
        Me.CheckLaufzeitRabatt = New System.Windows.Forms.CheckBox()
        Me.txtAnteilErsatzBusiness = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtKONFIGSecuritypaketECO = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.checkErweiterteOptionen = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtExpress = New System.Windows.Forms.TextBox()
        Me.lblExpress = New System.Windows.Forms.Label()
        Me.txtAnfahrt100 = New System.Windows.Forms.TextBox()
        Me.lblAnfahrt100 = New System.Windows.Forms.Label()
        Me.txtAnfahrt50 = New System.Windows.Forms.TextBox()
        Me.lblAnfahrt50 = New System.Windows.Forms.Label()
        Me.txtAnfahrt25 = New System.Windows.Forms.TextBox()
        Me.lblAnfahrt25 = New System.Windows.Forms.Label()
        Me.txtStundenlohn = New System.Windows.Forms.TextBox()
        Me.lblStundenlohn = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtTelefon = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtFirma2 = New System.Windows.Forms.TextBox()
        Me.txtOrt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPLZ = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtStrasse = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFirma = New System.Windows.Forms.TextBox()
        Me.lblFirma = New System.Windows.Forms.Label()
        Me.Button_Weiter = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PanelSLA.SuspendLayout()
        Me.Panel_RECHNER.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tbMarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxLaufzeit.SuspendLayout()
        Me.BoxAnfahrt.SuspendLayout()
        Me.PanelHILFE.SuspendLayout()
        Me.Panel_DRUCKEN.SuspendLayout()
        Me.DruckBox.SuspendLayout()
        Me.Panel_KONFIGURATION.SuspendLayout()
        Me.BoxErweiterteOptionen.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelSLA
        '
        Me.PanelSLA.BackgroundImage = My.Resources.Resources.SLA_Background_Panel2
        Me.PanelSLA.Controls.Add(Me.Panel_RECHNER)
        Me.PanelSLA.Controls.Add(Me.Reiter_HILFE)
        Me.PanelSLA.Controls.Add(Me.Reiter_DRUCKEN)
        Me.PanelSLA.Controls.Add(Me.Reiter_KONFIGURATION)
        Me.PanelSLA.Controls.Add(Me.Reiter_RECHNER)
        Me.PanelSLA.Controls.Add(Me.PanelHILFE)
        Me.PanelSLA.Controls.Add(Me.Panel_KONFIGURATION)
        Me.PanelSLA.Font = New System.Drawing.Font("Century Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelSLA.ForeColor = System.Drawing.Color.DodgerBlue
        Me.PanelSLA.Location = New System.Drawing.Point(0, 0)
        Me.PanelSLA.MaximumSize = New System.Drawing.Size(984, 561)
        Me.PanelSLA.MinimumSize = New System.Drawing.Size(984, 561)
        Me.PanelSLA.Name = "PanelSLA"
        Me.PanelSLA.Size = New System.Drawing.Size(984, 561)
        Me.PanelSLA.TabIndex = 0
        '
        'Panel_RECHNER
        '
        Me.Panel_RECHNER.BackColor = System.Drawing.Color.White
        Me.Panel_RECHNER.Controls.Add(Me.lblCOPYRIGHT_RECHNER)
        Me.Panel_RECHNER.Controls.Add(Me.GroupBox2)
        Me.Panel_RECHNER.Controls.Add(Me.lblSecuritypaketECOEUR)
        Me.Panel_RECHNER.Controls.Add(Me.lblMarge)
        Me.Panel_RECHNER.Controls.Add(Me.tbMarge)
        Me.Panel_RECHNER.Controls.Add(Me.BoxLaufzeit)
        Me.Panel_RECHNER.Controls.Add(Me.BoxAnfahrt)
        Me.Panel_RECHNER.Controls.Add(Me.CheckSecurityECO)
        Me.Panel_RECHNER.Controls.Add(Me.CheckVerfügbarkeit247)
        Me.Panel_RECHNER.Controls.Add(Me.CheckVerfügbarkeitWEF)
        Me.Panel_RECHNER.Controls.Add(Me.CheckErsatzECO)
        Me.Panel_RECHNER.Controls.Add(Me.lblErsatzECOEUR)
        Me.Panel_RECHNER.Controls.Add(Me.txtErsatzECO)
        Me.Panel_RECHNER.Controls.Add(Me.Label4)
        Me.Panel_RECHNER.Controls.Add(Me.txtErsatzBUSINESS)
        Me.Panel_RECHNER.Controls.Add(Me.Label3)
        Me.Panel_RECHNER.Controls.Add(Me.txtHardware)
        Me.Panel_RECHNER.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_RECHNER.ForeColor = System.Drawing.Color.Black
        Me.Panel_RECHNER.Location = New System.Drawing.Point(0, 108)
        Me.Panel_RECHNER.Name = "Panel_RECHNER"
        Me.Panel_RECHNER.Size = New System.Drawing.Size(972, 450)
        Me.Panel_RECHNER.TabIndex = 3
        '
        'lblCOPYRIGHT_RECHNER
        '
        Me.lblCOPYRIGHT_RECHNER.AutoSize = True
        Me.lblCOPYRIGHT_RECHNER.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOPYRIGHT_RECHNER.ForeColor = System.Drawing.Color.Silver
        Me.lblCOPYRIGHT_RECHNER.Location = New System.Drawing.Point(357, 425)
        Me.lblCOPYRIGHT_RECHNER.Name = "lblCOPYRIGHT_RECHNER"
        Me.lblCOPYRIGHT_RECHNER.Size = New System.Drawing.Size(259, 20)
        Me.lblCOPYRIGHT_RECHNER.TabIndex = 24
        Me.lblCOPYRIGHT_RECHNER.Text = "© Evlador GmbH & Co. KG 2017"
        Me.lblCOPYRIGHT_RECHNER.UseMnemonic = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblAnfahrtskosten)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.lblLaufzeitBUSINESS)
        Me.GroupBox2.Controls.Add(Me.lblLaufzeitSTANDARD)
        Me.GroupBox2.Controls.Add(Me.lblLaufzeitECO)
        Me.GroupBox2.Controls.Add(Me.lblGesamtBUSINESS)
        Me.GroupBox2.Controls.Add(Me.lblGesamtSTANDARD)
        Me.GroupBox2.Controls.Add(Me.lblGesamtECO)
        Me.GroupBox2.Controls.Add(Me.lblOptionenBUSINESS)
        Me.GroupBox2.Controls.Add(Me.lblOptionenSTANDARD)
        Me.GroupBox2.Controls.Add(Me.lblOptionenECO)
        Me.GroupBox2.Controls.Add(Me.lblGrundkostenBUSINESS)
        Me.GroupBox2.Controls.Add(Me.lblGrundkostenSTANDARD)
        Me.GroupBox2.Controls.Add(Me.lblGrundkostenECO)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lblVA24hSTANDARD)
        Me.GroupBox2.Controls.Add(Me.lblServiceeinheit)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupBox2.Location = New System.Drawing.Point(27, 198)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(889, 225)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Übersicht"
        '
        'lblAnfahrtskosten
        '
        Me.lblAnfahrtskosten.AutoSize = True
        Me.lblAnfahrtskosten.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnfahrtskosten.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblAnfahrtskosten.Location = New System.Drawing.Point(268, 195)
        Me.lblAnfahrtskosten.Name = "lblAnfahrtskosten"
        Me.lblAnfahrtskosten.Size = New System.Drawing.Size(112, 20)
        Me.lblAnfahrtskosten.TabIndex = 41
        Me.lblAnfahrtskosten.Text = "EUR je Anfahrt"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label15.Location = New System.Drawing.Point(162, 154)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 20)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Fixkosten"
        '
        'lblLaufzeitBUSINESS
        '
        Me.lblLaufzeitBUSINESS.AutoSize = True
        Me.lblLaufzeitBUSINESS.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufzeitBUSINESS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLaufzeitBUSINESS.Location = New System.Drawing.Point(514, 122)
        Me.lblLaufzeitBUSINESS.Name = "lblLaufzeitBUSINESS"
        Me.lblLaufzeitBUSINESS.Size = New System.Drawing.Size(37, 20)
        Me.lblLaufzeitBUSINESS.TabIndex = 39
        Me.lblLaufzeitBUSINESS.Text = "EUR"
        '
        'lblLaufzeitSTANDARD
        '
        Me.lblLaufzeitSTANDARD.AutoSize = True
        Me.lblLaufzeitSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufzeitSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLaufzeitSTANDARD.Location = New System.Drawing.Point(378, 122)
        Me.lblLaufzeitSTANDARD.Name = "lblLaufzeitSTANDARD"
        Me.lblLaufzeitSTANDARD.Size = New System.Drawing.Size(37, 20)
        Me.lblLaufzeitSTANDARD.TabIndex = 38
        Me.lblLaufzeitSTANDARD.Text = "EUR"
        '
        'lblLaufzeitECO
        '
        Me.lblLaufzeitECO.AutoSize = True
        Me.lblLaufzeitECO.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaufzeitECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLaufzeitECO.Location = New System.Drawing.Point(268, 122)
        Me.lblLaufzeitECO.Name = "lblLaufzeitECO"
        Me.lblLaufzeitECO.Size = New System.Drawing.Size(37, 20)
        Me.lblLaufzeitECO.TabIndex = 37
        Me.lblLaufzeitECO.Text = "EUR"
        Me.lblLaufzeitECO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGesamtBUSINESS
        '
        Me.lblGesamtBUSINESS.AutoSize = True
        Me.lblGesamtBUSINESS.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtBUSINESS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGesamtBUSINESS.Location = New System.Drawing.Point(514, 90)
        Me.lblGesamtBUSINESS.Name = "lblGesamtBUSINESS"
        Me.lblGesamtBUSINESS.Size = New System.Drawing.Size(35, 18)
        Me.lblGesamtBUSINESS.TabIndex = 36
        Me.lblGesamtBUSINESS.Text = "EUR"
        '
        'lblGesamtSTANDARD
        '
        Me.lblGesamtSTANDARD.AutoSize = True
        Me.lblGesamtSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGesamtSTANDARD.Location = New System.Drawing.Point(378, 90)
        Me.lblGesamtSTANDARD.Name = "lblGesamtSTANDARD"
        Me.lblGesamtSTANDARD.Size = New System.Drawing.Size(35, 18)
        Me.lblGesamtSTANDARD.TabIndex = 35
        Me.lblGesamtSTANDARD.Text = "EUR"
        '
        'lblGesamtECO
        '
        Me.lblGesamtECO.AutoSize = True
        Me.lblGesamtECO.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGesamtECO.Location = New System.Drawing.Point(268, 90)
        Me.lblGesamtECO.Name = "lblGesamtECO"
        Me.lblGesamtECO.Size = New System.Drawing.Size(35, 18)
        Me.lblGesamtECO.TabIndex = 34
        Me.lblGesamtECO.Text = "EUR"
        Me.lblGesamtECO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOptionenBUSINESS
        '
        Me.lblOptionenBUSINESS.AutoSize = True
        Me.lblOptionenBUSINESS.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionenBUSINESS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblOptionenBUSINESS.Location = New System.Drawing.Point(514, 64)
        Me.lblOptionenBUSINESS.Name = "lblOptionenBUSINESS"
        Me.lblOptionenBUSINESS.Size = New System.Drawing.Size(37, 20)
        Me.lblOptionenBUSINESS.TabIndex = 33
        Me.lblOptionenBUSINESS.Text = "EUR"
        '
        'lblOptionenSTANDARD
        '
        Me.lblOptionenSTANDARD.AutoSize = True
        Me.lblOptionenSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionenSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblOptionenSTANDARD.Location = New System.Drawing.Point(378, 64)
        Me.lblOptionenSTANDARD.Name = "lblOptionenSTANDARD"
        Me.lblOptionenSTANDARD.Size = New System.Drawing.Size(37, 20)
        Me.lblOptionenSTANDARD.TabIndex = 32
        Me.lblOptionenSTANDARD.Text = "EUR"
        '
        'lblOptionenECO
        '
        Me.lblOptionenECO.AutoSize = True
        Me.lblOptionenECO.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionenECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblOptionenECO.Location = New System.Drawing.Point(268, 64)
        Me.lblOptionenECO.Name = "lblOptionenECO"
        Me.lblOptionenECO.Size = New System.Drawing.Size(37, 20)
        Me.lblOptionenECO.TabIndex = 31
        Me.lblOptionenECO.Text = "EUR"
        Me.lblOptionenECO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGrundkostenBUSINESS
        '
        Me.lblGrundkostenBUSINESS.AutoSize = True
        Me.lblGrundkostenBUSINESS.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrundkostenBUSINESS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGrundkostenBUSINESS.Location = New System.Drawing.Point(514, 44)
        Me.lblGrundkostenBUSINESS.Name = "lblGrundkostenBUSINESS"
        Me.lblGrundkostenBUSINESS.Size = New System.Drawing.Size(37, 20)
        Me.lblGrundkostenBUSINESS.TabIndex = 30
        Me.lblGrundkostenBUSINESS.Text = "EUR"
        '
        'lblGrundkostenSTANDARD
        '
        Me.lblGrundkostenSTANDARD.AutoSize = True
        Me.lblGrundkostenSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrundkostenSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGrundkostenSTANDARD.Location = New System.Drawing.Point(378, 44)
        Me.lblGrundkostenSTANDARD.Name = "lblGrundkostenSTANDARD"
        Me.lblGrundkostenSTANDARD.Size = New System.Drawing.Size(37, 20)
        Me.lblGrundkostenSTANDARD.TabIndex = 29
        Me.lblGrundkostenSTANDARD.Text = "EUR"
        '
        'lblGrundkostenECO
        '
        Me.lblGrundkostenECO.AutoSize = True
        Me.lblGrundkostenECO.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrundkostenECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGrundkostenECO.Location = New System.Drawing.Point(268, 44)
        Me.lblGrundkostenECO.Name = "lblGrundkostenECO"
        Me.lblGrundkostenECO.Size = New System.Drawing.Size(37, 20)
        Me.lblGrundkostenECO.TabIndex = 28
        Me.lblGrundkostenECO.Text = "EUR"
        Me.lblGrundkostenECO.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(23, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(213, 20)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Einnahmen über die Laufzeit"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(17, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(219, 20)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Gesamtpauschale monatlich"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(82, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 20)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Optionen monatlich"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(514, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 18)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "BUSINESS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.Location = New System.Drawing.Point(378, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 18)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "STANDARD"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(268, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 18)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "ECO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(47, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(189, 20)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "monatliche Grundkosten"
        '
        'lblVA24hSTANDARD
        '
        Me.lblVA24hSTANDARD.AutoSize = True
        Me.lblVA24hSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVA24hSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblVA24hSTANDARD.Location = New System.Drawing.Point(268, 154)
        Me.lblVA24hSTANDARD.Name = "lblVA24hSTANDARD"
        Me.lblVA24hSTANDARD.Size = New System.Drawing.Size(332, 20)
        Me.lblVA24hSTANDARD.TabIndex = 19
        Me.lblVA24hSTANDARD.Text = "EUR Vorab-Ersatz 24 Stunden (nur STANDARD)"
        '
        'lblServiceeinheit
        '
        Me.lblServiceeinheit.AutoSize = True
        Me.lblServiceeinheit.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServiceeinheit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblServiceeinheit.Location = New System.Drawing.Point(268, 174)
        Me.lblServiceeinheit.Name = "lblServiceeinheit"
        Me.lblServiceeinheit.Size = New System.Drawing.Size(162, 20)
        Me.lblServiceeinheit.TabIndex = 20
        Me.lblServiceeinheit.Text = "EUR je Serviceeinheit"
        '
        'lblSecuritypaketECOEUR
        '
        Me.lblSecuritypaketECOEUR.AutoSize = True
        Me.lblSecuritypaketECOEUR.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecuritypaketECOEUR.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblSecuritypaketECOEUR.Location = New System.Drawing.Point(665, 104)
        Me.lblSecuritypaketECOEUR.Name = "lblSecuritypaketECOEUR"
        Me.lblSecuritypaketECOEUR.Size = New System.Drawing.Size(41, 20)
        Me.lblSecuritypaketECOEUR.TabIndex = 22
        Me.lblSecuritypaketECOEUR.Text = "EUR "
        Me.lblSecuritypaketECOEUR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMarge
        '
        Me.lblMarge.AutoSize = True
        Me.lblMarge.Location = New System.Drawing.Point(552, 148)
        Me.lblMarge.Name = "lblMarge"
        Me.lblMarge.Size = New System.Drawing.Size(137, 20)
        Me.lblMarge.TabIndex = 18
        Me.lblMarge.Text = "Kalkulationsfaktor"
        Me.lblMarge.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbMarge
        '
        Me.tbMarge.LargeChange = 1
        Me.tbMarge.Location = New System.Drawing.Point(433, 138)
        Me.tbMarge.Maximum = 15
        Me.tbMarge.Minimum = 10
        Me.tbMarge.Name = "tbMarge"
        Me.tbMarge.Size = New System.Drawing.Size(104, 45)
        Me.tbMarge.TabIndex = 17
        Me.tbMarge.Value = 13
        '
        'BoxLaufzeit
        '
        Me.BoxLaufzeit.Controls.Add(Me.RadioLaufzeit60)
        Me.BoxLaufzeit.Controls.Add(Me.RadioLaufzeit48)
        Me.BoxLaufzeit.Controls.Add(Me.RadioLaufzeit36)
        Me.BoxLaufzeit.Controls.Add(Me.RadioLaufzeit24)
        Me.BoxLaufzeit.Controls.Add(Me.RadioLaufzeit12)
        Me.BoxLaufzeit.Location = New System.Drawing.Point(27, 133)
        Me.BoxLaufzeit.Name = "BoxLaufzeit"
        Me.BoxLaufzeit.Size = New System.Drawing.Size(330, 54)
        Me.BoxLaufzeit.TabIndex = 16
        Me.BoxLaufzeit.TabStop = False
        Me.BoxLaufzeit.Text = "Laufzeit in Monaten"
        '
        'RadioLaufzeit60
        '
        Me.RadioLaufzeit60.AutoSize = True
        Me.RadioLaufzeit60.Location = New System.Drawing.Point(236, 26)
        Me.RadioLaufzeit60.Name = "RadioLaufzeit60"
        Me.RadioLaufzeit60.Size = New System.Drawing.Size(43, 24)
        Me.RadioLaufzeit60.TabIndex = 4
        Me.RadioLaufzeit60.Text = "60"
        Me.RadioLaufzeit60.UseVisualStyleBackColor = True
        '
        'RadioLaufzeit48
        '
        Me.RadioLaufzeit48.AutoSize = True
        Me.RadioLaufzeit48.Location = New System.Drawing.Point(176, 26)
        Me.RadioLaufzeit48.Name = "RadioLaufzeit48"
        Me.RadioLaufzeit48.Size = New System.Drawing.Size(43, 24)
        Me.RadioLaufzeit48.TabIndex = 3
        Me.RadioLaufzeit48.Text = "48"
        Me.RadioLaufzeit48.UseVisualStyleBackColor = True
        '
        'RadioLaufzeit36
        '
        Me.RadioLaufzeit36.AutoSize = True
        Me.RadioLaufzeit36.Checked = True
        Me.RadioLaufzeit36.Location = New System.Drawing.Point(115, 26)
        Me.RadioLaufzeit36.Name = "RadioLaufzeit36"
        Me.RadioLaufzeit36.Size = New System.Drawing.Size(43, 24)
        Me.RadioLaufzeit36.TabIndex = 2
        Me.RadioLaufzeit36.TabStop = True
        Me.RadioLaufzeit36.Text = "36"
        Me.RadioLaufzeit36.UseVisualStyleBackColor = True
        '
        'RadioLaufzeit24
        '
        Me.RadioLaufzeit24.AutoSize = True
        Me.RadioLaufzeit24.Location = New System.Drawing.Point(57, 26)
        Me.RadioLaufzeit24.Name = "RadioLaufzeit24"
        Me.RadioLaufzeit24.Size = New System.Drawing.Size(43, 24)
        Me.RadioLaufzeit24.TabIndex = 1
        Me.RadioLaufzeit24.Text = "24"
        Me.RadioLaufzeit24.UseVisualStyleBackColor = True
        '
        'RadioLaufzeit12
        '
        Me.RadioLaufzeit12.AutoSize = True
        Me.RadioLaufzeit12.Location = New System.Drawing.Point(7, 26)
        Me.RadioLaufzeit12.Name = "RadioLaufzeit12"
        Me.RadioLaufzeit12.Size = New System.Drawing.Size(43, 24)
        Me.RadioLaufzeit12.TabIndex = 0
        Me.RadioLaufzeit12.Text = "12"
        Me.RadioLaufzeit12.UseVisualStyleBackColor = True
        '
        'BoxAnfahrt
        '
        Me.BoxAnfahrt.Controls.Add(Me.RadioAnfahrt100)
        Me.BoxAnfahrt.Controls.Add(Me.RadioAnfahrt50)
        Me.BoxAnfahrt.Controls.Add(Me.RadioAnfahrt25km)
        Me.BoxAnfahrt.Location = New System.Drawing.Point(27, 73)
        Me.BoxAnfahrt.Name = "BoxAnfahrt"
        Me.BoxAnfahrt.Size = New System.Drawing.Size(330, 54)
        Me.BoxAnfahrt.TabIndex = 15
        Me.BoxAnfahrt.TabStop = False
        Me.BoxAnfahrt.Text = "Anfahrt"
        '
        'RadioAnfahrt100
        '
        Me.RadioAnfahrt100.AutoSize = True
        Me.RadioAnfahrt100.Location = New System.Drawing.Point(207, 26)
        Me.RadioAnfahrt100.Name = "RadioAnfahrt100"
        Me.RadioAnfahrt100.Size = New System.Drawing.Size(99, 24)
        Me.RadioAnfahrt100.TabIndex = 2
        Me.RadioAnfahrt100.Text = "bis 100 km"
        Me.RadioAnfahrt100.UseVisualStyleBackColor = True
        '
        'RadioAnfahrt50
        '
        Me.RadioAnfahrt50.AutoSize = True
        Me.RadioAnfahrt50.Location = New System.Drawing.Point(107, 26)
        Me.RadioAnfahrt50.Name = "RadioAnfahrt50"
        Me.RadioAnfahrt50.Size = New System.Drawing.Size(91, 24)
        Me.RadioAnfahrt50.TabIndex = 1
        Me.RadioAnfahrt50.Text = "bis 50 km"
        Me.RadioAnfahrt50.UseVisualStyleBackColor = True
        '
        'RadioAnfahrt25km
        '
        Me.RadioAnfahrt25km.AutoSize = True
        Me.RadioAnfahrt25km.Checked = True
        Me.RadioAnfahrt25km.Location = New System.Drawing.Point(7, 26)
        Me.RadioAnfahrt25km.Name = "RadioAnfahrt25km"
        Me.RadioAnfahrt25km.Size = New System.Drawing.Size(91, 24)
        Me.RadioAnfahrt25km.TabIndex = 0
        Me.RadioAnfahrt25km.TabStop = True
        Me.RadioAnfahrt25km.Text = "bis 25 km"
        Me.RadioAnfahrt25km.UseVisualStyleBackColor = True
        '
        'CheckSecurityECO
        '
        Me.CheckSecurityECO.AutoSize = True
        Me.CheckSecurityECO.Checked = True
        Me.CheckSecurityECO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckSecurityECO.Location = New System.Drawing.Point(441, 103)
        Me.CheckSecurityECO.Name = "CheckSecurityECO"
        Me.CheckSecurityECO.Size = New System.Drawing.Size(202, 24)
        Me.CheckSecurityECO.TabIndex = 14
        Me.CheckSecurityECO.Text = "Securitypaket (nur ECO)"
        Me.CheckSecurityECO.UseVisualStyleBackColor = True
        '
        'CheckVerfügbarkeit247
        '
        Me.CheckVerfügbarkeit247.AutoSize = True
        Me.CheckVerfügbarkeit247.Location = New System.Drawing.Point(441, 73)
        Me.CheckVerfügbarkeit247.Name = "CheckVerfügbarkeit247"
        Me.CheckVerfügbarkeit247.Size = New System.Drawing.Size(164, 24)
        Me.CheckVerfügbarkeit247.TabIndex = 13
        Me.CheckVerfügbarkeit247.Text = "Verfügbarkeit 24/7"
        Me.CheckVerfügbarkeit247.UseVisualStyleBackColor = True
        '
        'CheckVerfügbarkeitWEF
        '
        Me.CheckVerfügbarkeitWEF.AutoSize = True
        Me.CheckVerfügbarkeitWEF.Location = New System.Drawing.Point(441, 43)
        Me.CheckVerfügbarkeitWEF.Name = "CheckVerfügbarkeitWEF"
        Me.CheckVerfügbarkeitWEF.Size = New System.Drawing.Size(285, 24)
        Me.CheckVerfügbarkeitWEF.TabIndex = 12
        Me.CheckVerfügbarkeitWEF.Text = "Verfügbarkeit WE/Feiertag 8-18 Uhr"
        Me.CheckVerfügbarkeitWEF.UseVisualStyleBackColor = True
        '
        'CheckErsatzECO
        '
        Me.CheckErsatzECO.AutoSize = True
        Me.CheckErsatzECO.Location = New System.Drawing.Point(441, 10)
        Me.CheckErsatzECO.Name = "CheckErsatzECO"
        Me.CheckErsatzECO.Size = New System.Drawing.Size(323, 24)
        Me.CheckErsatzECO.TabIndex = 11
        Me.CheckErsatzECO.Text = "Ersatzsystem 5 User (ECO und STANDARD)"
        Me.CheckErsatzECO.UseVisualStyleBackColor = True
        '
        'lblErsatzECOEUR
        '
        Me.lblErsatzECOEUR.AutoSize = True
        Me.lblErsatzECOEUR.Location = New System.Drawing.Point(876, 11)
        Me.lblErsatzECOEUR.Name = "lblErsatzECOEUR"
        Me.lblErsatzECOEUR.Size = New System.Drawing.Size(41, 20)
        Me.lblErsatzECOEUR.TabIndex = 10
        Me.lblErsatzECOEUR.Text = "EUR "
        '
        'txtErsatzECO
        '
        Me.txtErsatzECO.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErsatzECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtErsatzECO.Location = New System.Drawing.Point(770, 8)
        Me.txtErsatzECO.Name = "txtErsatzECO"
        Me.txtErsatzECO.Size = New System.Drawing.Size(100, 26)
        Me.txtErsatzECO.TabIndex = 9
        Me.txtErsatzECO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(133, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "EUR Ersatzsystem (BUSINESS)"
        '
        'txtErsatzBUSINESS
        '
        Me.txtErsatzBUSINESS.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErsatzBUSINESS.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtErsatzBUSINESS.Location = New System.Drawing.Point(27, 40)
        Me.txtErsatzBUSINESS.Name = "txtErsatzBUSINESS"
        Me.txtErsatzBUSINESS.Size = New System.Drawing.Size(100, 26)
        Me.txtErsatzBUSINESS.TabIndex = 7
        Me.txtErsatzBUSINESS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(133, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "EUR Angebotswert"
        '
        'txtHardware
        '
        Me.txtHardware.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHardware.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtHardware.Location = New System.Drawing.Point(27, 8)
        Me.txtHardware.Name = "txtHardware"
        Me.txtHardware.Size = New System.Drawing.Size(100, 26)
        Me.txtHardware.TabIndex = 5
        Me.txtHardware.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Reiter_HILFE
        '
        Me.Reiter_HILFE.AutoSize = True
        Me.Reiter_HILFE.BackColor = System.Drawing.Color.Transparent
        Me.Reiter_HILFE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reiter_HILFE.ForeColor = System.Drawing.Color.White
        Me.Reiter_HILFE.Location = New System.Drawing.Point(361, 72)
        Me.Reiter_HILFE.Name = "Reiter_HILFE"
        Me.Reiter_HILFE.Size = New System.Drawing.Size(50, 21)
        Me.Reiter_HILFE.TabIndex = 6
        Me.Reiter_HILFE.Text = "HILFE"
        '
        'Reiter_DRUCKEN
        '
        Me.Reiter_DRUCKEN.AutoSize = True
        Me.Reiter_DRUCKEN.BackColor = System.Drawing.Color.Transparent
        Me.Reiter_DRUCKEN.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reiter_DRUCKEN.ForeColor = System.Drawing.Color.White
        Me.Reiter_DRUCKEN.Location = New System.Drawing.Point(269, 72)
        Me.Reiter_DRUCKEN.Name = "Reiter_DRUCKEN"
        Me.Reiter_DRUCKEN.Size = New System.Drawing.Size(86, 21)
        Me.Reiter_DRUCKEN.TabIndex = 5
        Me.Reiter_DRUCKEN.Text = "DRUCKEN"
        '
        'Reiter_KONFIGURATION
        '
        Me.Reiter_KONFIGURATION.AutoSize = True
        Me.Reiter_KONFIGURATION.BackColor = System.Drawing.Color.Transparent
        Me.Reiter_KONFIGURATION.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reiter_KONFIGURATION.ForeColor = System.Drawing.Color.White
        Me.Reiter_KONFIGURATION.Location = New System.Drawing.Point(118, 72)
        Me.Reiter_KONFIGURATION.Name = "Reiter_KONFIGURATION"
        Me.Reiter_KONFIGURATION.Size = New System.Drawing.Size(145, 21)
        Me.Reiter_KONFIGURATION.TabIndex = 2
        Me.Reiter_KONFIGURATION.Text = "KONFIGURATION"
        '
        'Reiter_RECHNER
        '
        Me.Reiter_RECHNER.AutoSize = True
        Me.Reiter_RECHNER.BackColor = System.Drawing.Color.Transparent
        Me.Reiter_RECHNER.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reiter_RECHNER.ForeColor = System.Drawing.Color.White
        Me.Reiter_RECHNER.Location = New System.Drawing.Point(30, 72)
        Me.Reiter_RECHNER.Name = "Reiter_RECHNER"
        Me.Reiter_RECHNER.Size = New System.Drawing.Size(84, 21)
        Me.Reiter_RECHNER.TabIndex = 1
        Me.Reiter_RECHNER.Text = "RECHNER"
        '
        'PanelHILFE
        '
        Me.PanelHILFE.BackColor = System.Drawing.Color.White
        Me.PanelHILFE.Controls.Add(Me.ButtonSLA_UEBERSICHT)
        Me.PanelHILFE.Controls.Add(Me.TextBox1)
        Me.PanelHILFE.Controls.Add(Me.lblCOPYRIGHT_HILFE)
        Me.PanelHILFE.Controls.Add(Me.Panel_DRUCKEN)
        Me.PanelHILFE.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelHILFE.ForeColor = System.Drawing.Color.Black
        Me.PanelHILFE.Location = New System.Drawing.Point(0, 108)
        Me.PanelHILFE.Name = "PanelHILFE"
        Me.PanelHILFE.Size = New System.Drawing.Size(972, 450)
        Me.PanelHILFE.TabIndex = 14
        '
        'ButtonSLA_UEBERSICHT
        '
        Me.ButtonSLA_UEBERSICHT.BackColor = System.Drawing.Color.DodgerBlue
        Me.ButtonSLA_UEBERSICHT.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSLA_UEBERSICHT.ForeColor = System.Drawing.Color.White
        Me.ButtonSLA_UEBERSICHT.Location = New System.Drawing.Point(739, 388)
        Me.ButtonSLA_UEBERSICHT.Name = "ButtonSLA_UEBERSICHT"
        Me.ButtonSLA_UEBERSICHT.Size = New System.Drawing.Size(162, 39)
        Me.ButtonSLA_UEBERSICHT.TabIndex = 15
        Me.ButtonSLA_UEBERSICHT.Text = "SLA Übersicht"
        Me.ButtonSLA_UEBERSICHT.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(13, 29)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(946, 340)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'lblCOPYRIGHT_HILFE
        '
        Me.lblCOPYRIGHT_HILFE.AutoSize = True
        Me.lblCOPYRIGHT_HILFE.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOPYRIGHT_HILFE.ForeColor = System.Drawing.Color.Silver
        Me.lblCOPYRIGHT_HILFE.Location = New System.Drawing.Point(357, 425)
        Me.lblCOPYRIGHT_HILFE.Name = "lblCOPYRIGHT_HILFE"
        Me.lblCOPYRIGHT_HILFE.Size = New System.Drawing.Size(259, 20)
        Me.lblCOPYRIGHT_HILFE.TabIndex = 13
        Me.lblCOPYRIGHT_HILFE.Text = "© Evlador GmbH & Co. KG 2016"
        Me.lblCOPYRIGHT_HILFE.UseMnemonic = False
        '
        'Panel_DRUCKEN
        '
        Me.Panel_DRUCKEN.BackColor = System.Drawing.Color.White
        Me.Panel_DRUCKEN.Controls.Add(Me.lblCOPYRIGHT_DRUCKEN)
        Me.Panel_DRUCKEN.Controls.Add(Me.DruckBox)
        Me.Panel_DRUCKEN.Controls.Add(Me.but_Drucken)
        Me.Panel_DRUCKEN.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_DRUCKEN.ForeColor = System.Drawing.Color.Black
        Me.Panel_DRUCKEN.Location = New System.Drawing.Point(0, 0)
        Me.Panel_DRUCKEN.Name = "Panel_DRUCKEN"
        Me.Panel_DRUCKEN.Size = New System.Drawing.Size(972, 450)
        Me.Panel_DRUCKEN.TabIndex = 7
        '
        'lblCOPYRIGHT_DRUCKEN
        '
        Me.lblCOPYRIGHT_DRUCKEN.AutoSize = True
        Me.lblCOPYRIGHT_DRUCKEN.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOPYRIGHT_DRUCKEN.ForeColor = System.Drawing.Color.Silver
        Me.lblCOPYRIGHT_DRUCKEN.Location = New System.Drawing.Point(357, 425)
        Me.lblCOPYRIGHT_DRUCKEN.Name = "lblCOPYRIGHT_DRUCKEN"
        Me.lblCOPYRIGHT_DRUCKEN.Size = New System.Drawing.Size(259, 20)
        Me.lblCOPYRIGHT_DRUCKEN.TabIndex = 13
        Me.lblCOPYRIGHT_DRUCKEN.Text = "© Evlador GmbH & Co. KG 2016"
        Me.lblCOPYRIGHT_DRUCKEN.UseMnemonic = False
        '
        'DruckBox
        '
        Me.DruckBox.Controls.Add(Me.CheckDruckECO)
        Me.DruckBox.Controls.Add(Me.CheckDruckBUSINESS)
        Me.DruckBox.Controls.Add(Me.CheckDruckSTANDARD)
        Me.DruckBox.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.DruckBox.Location = New System.Drawing.Point(35, 33)
        Me.DruckBox.Name = "DruckBox"
        Me.DruckBox.Size = New System.Drawing.Size(461, 192)
        Me.DruckBox.TabIndex = 10
        Me.DruckBox.TabStop = False
        Me.DruckBox.Text = "Welche SLA´s sollen gedruckt werden ?"
        '
        'CheckDruckECO
        '
        Me.CheckDruckECO.AutoSize = True
        Me.CheckDruckECO.ForeColor = System.Drawing.Color.Black
        Me.CheckDruckECO.Location = New System.Drawing.Point(19, 58)
        Me.CheckDruckECO.Name = "CheckDruckECO"
        Me.CheckDruckECO.Size = New System.Drawing.Size(65, 25)
        Me.CheckDruckECO.TabIndex = 7
        Me.CheckDruckECO.Text = "ECO"
        Me.CheckDruckECO.UseVisualStyleBackColor = True
        '
        'CheckDruckBUSINESS
        '
        Me.CheckDruckBUSINESS.AutoSize = True
        Me.CheckDruckBUSINESS.ForeColor = System.Drawing.Color.Black
        Me.CheckDruckBUSINESS.Location = New System.Drawing.Point(19, 118)
        Me.CheckDruckBUSINESS.Name = "CheckDruckBUSINESS"
        Me.CheckDruckBUSINESS.Size = New System.Drawing.Size(99, 25)
        Me.CheckDruckBUSINESS.TabIndex = 9
        Me.CheckDruckBUSINESS.Text = "BUSINESS"
        Me.CheckDruckBUSINESS.UseVisualStyleBackColor = True
        '
        'CheckDruckSTANDARD
        '
        Me.CheckDruckSTANDARD.AutoSize = True
        Me.CheckDruckSTANDARD.ForeColor = System.Drawing.Color.Black
        Me.CheckDruckSTANDARD.Location = New System.Drawing.Point(19, 87)
        Me.CheckDruckSTANDARD.Name = "CheckDruckSTANDARD"
        Me.CheckDruckSTANDARD.Size = New System.Drawing.Size(117, 25)
        Me.CheckDruckSTANDARD.TabIndex = 8
        Me.CheckDruckSTANDARD.Text = "STANDARD"
        Me.CheckDruckSTANDARD.UseVisualStyleBackColor = True
        '
        'but_Drucken
        '
        Me.but_Drucken.BackColor = System.Drawing.Color.DodgerBlue
        Me.but_Drucken.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but_Drucken.ForeColor = System.Drawing.Color.White
        Me.but_Drucken.Location = New System.Drawing.Point(741, 322)
        Me.but_Drucken.Name = "but_Drucken"
        Me.but_Drucken.Size = New System.Drawing.Size(162, 39)
        Me.but_Drucken.TabIndex = 6
        Me.but_Drucken.Text = "Voransicht"
        Me.but_Drucken.UseVisualStyleBackColor = False
        '
        'Panel_KONFIGURATION
        '
        Me.Panel_KONFIGURATION.BackColor = System.Drawing.Color.White
        Me.Panel_KONFIGURATION.Controls.Add(Me.Label16)
        Me.Panel_KONFIGURATION.Controls.Add(Me.lblCOPYRIGHT_KONFIGURATION)
        Me.Panel_KONFIGURATION.Controls.Add(Me.button_DefaultWerte)
        Me.Panel_KONFIGURATION.Controls.Add(Me.BoxErweiterteOptionen)
        Me.Panel_KONFIGURATION.Controls.Add(Me.checkErweiterteOptionen)
        Me.Panel_KONFIGURATION.Controls.Add(Me.GroupBox3)
        Me.Panel_KONFIGURATION.Controls.Add(Me.GroupBox1)
        Me.Panel_KONFIGURATION.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_KONFIGURATION.ForeColor = System.Drawing.Color.Black
        Me.Panel_KONFIGURATION.Location = New System.Drawing.Point(0, 108)
        Me.Panel_KONFIGURATION.Name = "Panel_KONFIGURATION"
        Me.Panel_KONFIGURATION.Size = New System.Drawing.Size(972, 450)
        Me.Panel_KONFIGURATION.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Silver
        Me.Label16.Location = New System.Drawing.Point(587, 273)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(316, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "*) Information zu den Default-Werten in der Hilfe"
        '
        'lblCOPYRIGHT_KONFIGURATION
        '
        Me.lblCOPYRIGHT_KONFIGURATION.AutoSize = True
        Me.lblCOPYRIGHT_KONFIGURATION.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOPYRIGHT_KONFIGURATION.ForeColor = System.Drawing.Color.Silver
        Me.lblCOPYRIGHT_KONFIGURATION.Location = New System.Drawing.Point(357, 425)
        Me.lblCOPYRIGHT_KONFIGURATION.Name = "lblCOPYRIGHT_KONFIGURATION"
        Me.lblCOPYRIGHT_KONFIGURATION.Size = New System.Drawing.Size(259, 20)
        Me.lblCOPYRIGHT_KONFIGURATION.TabIndex = 13
        Me.lblCOPYRIGHT_KONFIGURATION.Text = "© Evlador GmbH & Co. KG 2016"
        Me.lblCOPYRIGHT_KONFIGURATION.UseMnemonic = False
        '
        'button_DefaultWerte
        '
        Me.button_DefaultWerte.BackColor = System.Drawing.Color.DodgerBlue
        Me.button_DefaultWerte.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_DefaultWerte.ForeColor = System.Drawing.Color.White
        Me.button_DefaultWerte.Location = New System.Drawing.Point(740, 232)
        Me.button_DefaultWerte.Name = "button_DefaultWerte"
        Me.button_DefaultWerte.Size = New System.Drawing.Size(162, 39)
        Me.button_DefaultWerte.TabIndex = 6
        Me.button_DefaultWerte.Text = "Default-Werte*"
        Me.button_DefaultWerte.UseVisualStyleBackColor = False
        '
        'BoxErweiterteOptionen
        '
        Me.BoxErweiterteOptionen.Controls.Add(Me.lblAngebotSubventionierungProzent)
        Me.BoxErweiterteOptionen.Controls.Add(Me.txtAngebotsSubventionierung)
        Me.BoxErweiterteOptionen.Controls.Add(Me.checkAngebotSubventionierung)
        Me.BoxErweiterteOptionen.Controls.Add(Me.lblLaufzeitProzent)
        Me.BoxErweiterteOptionen.Controls.Add(Me.txtProzentLaufzeitRabatt)
        Me.BoxErweiterteOptionen.Controls.Add(Me.CheckLaufzeitRabatt)
        Me.BoxErweiterteOptionen.Controls.Add(Me.txtAnteilErsatzBusiness)
        Me.BoxErweiterteOptionen.Controls.Add(Me.Label7)
        Me.BoxErweiterteOptionen.Controls.Add(Me.txtKONFIGSecuritypaketECO)
        Me.BoxErweiterteOptionen.Controls.Add(Me.Label6)
        Me.BoxErweiterteOptionen.Location = New System.Drawing.Point(27, 267)
        Me.BoxErweiterteOptionen.Name = "BoxErweiterteOptionen"
        Me.BoxErweiterteOptionen.Size = New System.Drawing.Size(460, 158)
        Me.BoxErweiterteOptionen.TabIndex = 5
        Me.BoxErweiterteOptionen.TabStop = False
        '
        'lblAngebotSubventionierungProzent
        '
        Me.lblAngebotSubventionierungProzent.AutoSize = True
        Me.lblAngebotSubventionierungProzent.Location = New System.Drawing.Point(298, 128)
        Me.lblAngebotSubventionierungProzent.Name = "lblAngebotSubventionierungProzent"
        Me.lblAngebotSubventionierungProzent.Size = New System.Drawing.Size(22, 21)
        Me.lblAngebotSubventionierungProzent.TabIndex = 9
        Me.lblAngebotSubventionierungProzent.Text = "%"
        '
        'txtAngebotsSubventionierung
        '
        Me.txtAngebotsSubventionierung.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngebotsSubventionierung.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtAngebotsSubventionierung.Location = New System.Drawing.Point(264, 125)
        Me.txtAngebotsSubventionierung.Name = "txtAngebotsSubventionierung"
        Me.txtAngebotsSubventionierung.Size = New System.Drawing.Size(28, 27)
        Me.txtAngebotsSubventionierung.TabIndex = 8
        Me.txtAngebotsSubventionierung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'checkAngebotSubventionierung
        '
        Me.checkAngebotSubventionierung.AutoSize = True
        Me.checkAngebotSubventionierung.Location = New System.Drawing.Point(8, 127)
        Me.checkAngebotSubventionierung.Name = "checkAngebotSubventionierung"
        Me.checkAngebotSubventionierung.Size = New System.Drawing.Size(250, 25)
        Me.checkAngebotSubventionierung.TabIndex = 7
        Me.checkAngebotSubventionierung.Text = "Angebots-Subventionierung"
        Me.checkAngebotSubventionierung.UseVisualStyleBackColor = True
        '
        'lblLaufzeitProzent
        '
        Me.lblLaufzeitProzent.AutoSize = True
        Me.lblLaufzeitProzent.Location = New System.Drawing.Point(195, 89)
        Me.lblLaufzeitProzent.Name = "lblLaufzeitProzent"
        Me.lblLaufzeitProzent.Size = New System.Drawing.Size(22, 21)
        Me.lblLaufzeitProzent.TabIndex = 6
        Me.lblLaufzeitProzent.Text = "%"
        '
        'txtProzentLaufzeitRabatt
        '
        Me.txtProzentLaufzeitRabatt.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProzentLaufzeitRabatt.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtProzentLaufzeitRabatt.Location = New System.Drawing.Point(161, 86)
        Me.txtProzentLaufzeitRabatt.Name = "txtProzentLaufzeitRabatt"
        Me.txtProzentLaufzeitRabatt.Size = New System.Drawing.Size(28, 27)
        Me.txtProzentLaufzeitRabatt.TabIndex = 5
        Me.txtProzentLaufzeitRabatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckLaufzeitRabatt
        '
        Me.CheckLaufzeitRabatt.AutoSize = True
        Me.CheckLaufzeitRabatt.Location = New System.Drawing.Point(8, 88)
        Me.CheckLaufzeitRabatt.Name = "CheckLaufzeitRabatt"
        Me.CheckLaufzeitRabatt.Size = New System.Drawing.Size(150, 25)
        Me.CheckLaufzeitRabatt.TabIndex = 4
        Me.CheckLaufzeitRabatt.Text = "Laufzeit Rabatt"
        Me.CheckLaufzeitRabatt.UseVisualStyleBackColor = True
        '
        'txtAnteilErsatzBusiness
        '
        Me.txtAnteilErsatzBusiness.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnteilErsatzBusiness.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtAnteilErsatzBusiness.Location = New System.Drawing.Point(8, 53)
        Me.txtAnteilErsatzBusiness.Name = "txtAnteilErsatzBusiness"
        Me.txtAnteilErsatzBusiness.Size = New System.Drawing.Size(58, 27)
        Me.txtAnteilErsatzBusiness.TabIndex = 3
        Me.txtAnteilErsatzBusiness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(72, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(237, 21)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "% Anteil Ersatzsystem Business"
        '
        'txtKONFIGSecuritypaketECO
        '
        Me.txtKONFIGSecuritypaketECO.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKONFIGSecuritypaketECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtKONFIGSecuritypaketECO.Location = New System.Drawing.Point(8, 20)
        Me.txtKONFIGSecuritypaketECO.Name = "txtKONFIGSecuritypaketECO"
        Me.txtKONFIGSecuritypaketECO.Size = New System.Drawing.Size(58, 27)
        Me.txtKONFIGSecuritypaketECO.TabIndex = 1
        Me.txtKONFIGSecuritypaketECO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(72, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(247, 21)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "EUR Securitypaket (monatlich)"
        '
        'checkErweiterteOptionen
        '
        Me.checkErweiterteOptionen.AutoSize = True
        Me.checkErweiterteOptionen.ForeColor = System.Drawing.SystemColors.GrayText
        Me.checkErweiterteOptionen.Location = New System.Drawing.Point(33, 238)
        Me.checkErweiterteOptionen.Name = "checkErweiterteOptionen"
        Me.checkErweiterteOptionen.Size = New System.Drawing.Size(182, 25)
        Me.checkErweiterteOptionen.TabIndex = 4
        Me.checkErweiterteOptionen.Text = "erweitere Optionen"
        Me.checkErweiterteOptionen.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtExpress)
        Me.GroupBox3.Controls.Add(Me.lblExpress)
        Me.GroupBox3.Controls.Add(Me.txtAnfahrt100)
        Me.GroupBox3.Controls.Add(Me.lblAnfahrt100)
        Me.GroupBox3.Controls.Add(Me.txtAnfahrt50)
        Me.GroupBox3.Controls.Add(Me.lblAnfahrt50)
        Me.GroupBox3.Controls.Add(Me.txtAnfahrt25)
        Me.GroupBox3.Controls.Add(Me.lblAnfahrt25)
        Me.GroupBox3.Controls.Add(Me.txtStundenlohn)
        Me.GroupBox3.Controls.Add(Me.lblStundenlohn)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupBox3.Location = New System.Drawing.Point(489, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(412, 174)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fixkosten"
        '
        'txtExpress
        '
        Me.txtExpress.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpress.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtExpress.Location = New System.Drawing.Point(21, 143)
        Me.txtExpress.Name = "txtExpress"
        Me.txtExpress.Size = New System.Drawing.Size(54, 27)
        Me.txtExpress.TabIndex = 9
        Me.txtExpress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblExpress
        '
        Me.lblExpress.AutoSize = True
        Me.lblExpress.ForeColor = System.Drawing.Color.Black
        Me.lblExpress.Location = New System.Drawing.Point(81, 146)
        Me.lblExpress.Name = "lblExpress"
        Me.lblExpress.Size = New System.Drawing.Size(310, 21)
        Me.lblExpress.TabIndex = 8
        Me.lblExpress.Text = "EUR 24h VA-Austausch (Expresskosten)"
        '
        'txtAnfahrt100
        '
        Me.txtAnfahrt100.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnfahrt100.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtAnfahrt100.Location = New System.Drawing.Point(21, 109)
        Me.txtAnfahrt100.Name = "txtAnfahrt100"
        Me.txtAnfahrt100.Size = New System.Drawing.Size(54, 27)
        Me.txtAnfahrt100.TabIndex = 7
        Me.txtAnfahrt100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnfahrt100
        '
        Me.lblAnfahrt100.AutoSize = True
        Me.lblAnfahrt100.ForeColor = System.Drawing.Color.Black
        Me.lblAnfahrt100.Location = New System.Drawing.Point(81, 112)
        Me.lblAnfahrt100.Name = "lblAnfahrt100"
        Me.lblAnfahrt100.Size = New System.Drawing.Size(226, 21)
        Me.lblAnfahrt100.TabIndex = 6
        Me.lblAnfahrt100.Text = "EUR Anfahrtskosten <100km"
        '
        'txtAnfahrt50
        '
        Me.txtAnfahrt50.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnfahrt50.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtAnfahrt50.Location = New System.Drawing.Point(21, 81)
        Me.txtAnfahrt50.Name = "txtAnfahrt50"
        Me.txtAnfahrt50.Size = New System.Drawing.Size(54, 27)
        Me.txtAnfahrt50.TabIndex = 5
        Me.txtAnfahrt50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnfahrt50
        '
        Me.lblAnfahrt50.AutoSize = True
        Me.lblAnfahrt50.ForeColor = System.Drawing.Color.Black
        Me.lblAnfahrt50.Location = New System.Drawing.Point(81, 84)
        Me.lblAnfahrt50.Name = "lblAnfahrt50"
        Me.lblAnfahrt50.Size = New System.Drawing.Size(217, 21)
        Me.lblAnfahrt50.TabIndex = 4
        Me.lblAnfahrt50.Text = "EUR Anfahrtskosten <50km"
        '
        'txtAnfahrt25
        '
        Me.txtAnfahrt25.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnfahrt25.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtAnfahrt25.Location = New System.Drawing.Point(21, 53)
        Me.txtAnfahrt25.Name = "txtAnfahrt25"
        Me.txtAnfahrt25.Size = New System.Drawing.Size(54, 27)
        Me.txtAnfahrt25.TabIndex = 3
        Me.txtAnfahrt25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnfahrt25
        '
        Me.lblAnfahrt25.AutoSize = True
        Me.lblAnfahrt25.ForeColor = System.Drawing.Color.Black
        Me.lblAnfahrt25.Location = New System.Drawing.Point(81, 56)
        Me.lblAnfahrt25.Name = "lblAnfahrt25"
        Me.lblAnfahrt25.Size = New System.Drawing.Size(217, 21)
        Me.lblAnfahrt25.TabIndex = 2
        Me.lblAnfahrt25.Text = "EUR Anfahrtskosten <25km"
        '
        'txtStundenlohn
        '
        Me.txtStundenlohn.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStundenlohn.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtStundenlohn.Location = New System.Drawing.Point(21, 20)
        Me.txtStundenlohn.Name = "txtStundenlohn"
        Me.txtStundenlohn.Size = New System.Drawing.Size(54, 27)
        Me.txtStundenlohn.TabIndex = 1
        Me.txtStundenlohn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblStundenlohn
        '
        Me.lblStundenlohn.AutoSize = True
        Me.lblStundenlohn.ForeColor = System.Drawing.Color.Black
        Me.lblStundenlohn.Location = New System.Drawing.Point(81, 24)
        Me.lblStundenlohn.Name = "lblStundenlohn"
        Me.lblStundenlohn.Size = New System.Drawing.Size(143, 21)
        Me.lblStundenlohn.TabIndex = 0
        Me.lblStundenlohn.Text = "EUR Stundenlohn"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTelefon)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txtFirma2)
        Me.GroupBox1.Controls.Add(Me.txtOrt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtPLZ)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtStrasse)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtFirma)
        Me.GroupBox1.Controls.Add(Me.lblFirma)
        Me.GroupBox1.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.GroupBox1.Location = New System.Drawing.Point(27, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 198)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anschrift"
        '
        'txtTelefon
        '
        Me.txtTelefon.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefon.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtTelefon.Location = New System.Drawing.Point(72, 101)
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Size = New System.Drawing.Size(307, 25)
        Me.txtTelefon.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(30, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 20)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Tel."
        '
        'txtFirma2
        '
        Me.txtFirma2.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirma2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtFirma2.Location = New System.Drawing.Point(72, 52)
        Me.txtFirma2.Name = "txtFirma2"
        Me.txtFirma2.Size = New System.Drawing.Size(307, 25)
        Me.txtFirma2.TabIndex = 10
        '
        'txtOrt
        '
        Me.txtOrt.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrt.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtOrt.Location = New System.Drawing.Point(195, 164)
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(184, 25)
        Me.txtOrt.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(157, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Ort"
        '
        'txtPLZ
        '
        Me.txtPLZ.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPLZ.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtPLZ.Location = New System.Drawing.Point(72, 164)
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.Size = New System.Drawing.Size(75, 25)
        Me.txtPLZ.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(29, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "PLZ"
        '
        'txtStrasse
        '
        Me.txtStrasse.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStrasse.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtStrasse.Location = New System.Drawing.Point(72, 133)
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(307, 25)
        Me.txtStrasse.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Strasse"
        '
        'txtFirma
        '
        Me.txtFirma.Font = New System.Drawing.Font("Century Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirma.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.txtFirma.Location = New System.Drawing.Point(72, 21)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(307, 25)
        Me.txtFirma.TabIndex = 2
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.ForeColor = System.Drawing.Color.Black
        Me.lblFirma.Location = New System.Drawing.Point(19, 24)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(47, 20)
        Me.lblFirma.TabIndex = 0
        Me.lblFirma.Text = "Firma"
        '
        'Button_Weiter
        '
        Me.Button_Weiter.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button_Weiter.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Weiter.ForeColor = System.Drawing.Color.White
        Me.Button_Weiter.Location = New System.Drawing.Point(773, 506)
        Me.Button_Weiter.Name = "Button_Weiter"
        Me.Button_Weiter.Size = New System.Drawing.Size(89, 32)
        Me.Button_Weiter.TabIndex = 1
        Me.Button_Weiter.Text = "Start"
        Me.Button_Weiter.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(44, 315)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(660, 234)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Century Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(43, 289)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(361, 23)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Willkommen beim Evlador SLA-Tool"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.PanelSLA)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button_Weiter)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Evlador SLA-Tool   (Version 1.16)"
        Me.PanelSLA.ResumeLayout(False)
        Me.PanelSLA.PerformLayout()
        Me.Panel_RECHNER.ResumeLayout(False)
        Me.Panel_RECHNER.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.tbMarge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxLaufzeit.ResumeLayout(False)
        Me.BoxLaufzeit.PerformLayout()
        Me.BoxAnfahrt.ResumeLayout(False)
        Me.BoxAnfahrt.PerformLayout()
        Me.PanelHILFE.ResumeLayout(False)
        Me.PanelHILFE.PerformLayout()
        Me.Panel_DRUCKEN.ResumeLayout(False)
        Me.Panel_DRUCKEN.PerformLayout()
        Me.DruckBox.ResumeLayout(False)
        Me.DruckBox.PerformLayout()
        Me.Panel_KONFIGURATION.ResumeLayout(False)
        Me.Panel_KONFIGURATION.PerformLayout()
        Me.BoxErweiterteOptionen.ResumeLayout(False)
        Me.BoxErweiterteOptionen.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
