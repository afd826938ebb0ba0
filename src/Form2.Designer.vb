<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblTelefon = New System.Windows.Forms.Label()
        Me.lblFirma2 = New System.Windows.Forms.Label()
        Me.lblPLZOrt = New System.Windows.Forms.Label()
        Me.lblStrasse = New System.Windows.Forms.Label()
        Me.lblFirma = New System.Windows.Forms.Label()
        Me.PanelBUSINESS = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblGesamtBUSINESS = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblVERFÜGBARKEITBUSINESS = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PanelSTANDARD = New System.Windows.Forms.Panel()
        Me.lblErsatz5USERSTANDARD = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblVERFÜGBARKEITSTANDARD = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblGesamtSTANDARD = New System.Windows.Forms.Label()
        Me.PanelECO = New System.Windows.Forms.Panel()
        Me.lblERSATZ5USER = New System.Windows.Forms.Label()
        Me.lblSecurityPAKETECO = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblVERFÜGBARKEIT = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblGesamtECO = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblPreisAnfahrt = New System.Windows.Forms.Label()
        Me.lblPreisServiceeinheit = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblLAUFZEITAusdruck = New System.Windows.Forms.Label()
        Me.Button_Drucken = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        Me.PanelBUSINESS.SuspendLayout()
        Me.PanelSTANDARD.SuspendLayout()
        Me.PanelECO.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblTelefon)
        Me.GroupBox4.Controls.Add(Me.lblFirma2)
        Me.GroupBox4.Controls.Add(Me.lblPLZOrt)
        Me.GroupBox4.Controls.Add(Me.lblStrasse)
        Me.GroupBox4.Controls.Add(Me.lblFirma)
        Me.GroupBox4.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Silver
        Me.GroupBox4.Location = New System.Drawing.Point(14, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(437, 152)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ihr Evlador-Partner"
        '
        'lblTelefon
        '
        Me.lblTelefon.AutoSize = True
        Me.lblTelefon.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelefon.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblTelefon.Location = New System.Drawing.Point(6, 74)
        Me.lblTelefon.Name = "lblTelefon"
        Me.lblTelefon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTelefon.Size = New System.Drawing.Size(64, 19)
        Me.lblTelefon.TabIndex = 4
        Me.lblTelefon.Text = "Telefon"
        Me.lblTelefon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFirma2
        '
        Me.lblFirma2.AutoSize = True
        Me.lblFirma2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirma2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFirma2.Location = New System.Drawing.Point(6, 42)
        Me.lblFirma2.Name = "lblFirma2"
        Me.lblFirma2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirma2.Size = New System.Drawing.Size(139, 19)
        Me.lblFirma2.TabIndex = 3
        Me.lblFirma2.Text = "Ansprechpartner"
        Me.lblFirma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPLZOrt
        '
        Me.lblPLZOrt.AutoSize = True
        Me.lblPLZOrt.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPLZOrt.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPLZOrt.Location = New System.Drawing.Point(6, 117)
        Me.lblPLZOrt.Name = "lblPLZOrt"
        Me.lblPLZOrt.Size = New System.Drawing.Size(33, 19)
        Me.lblPLZOrt.TabIndex = 2
        Me.lblPLZOrt.Text = "PLZ"
        Me.lblPLZOrt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStrasse
        '
        Me.lblStrasse.AutoSize = True
        Me.lblStrasse.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStrasse.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblStrasse.Location = New System.Drawing.Point(6, 97)
        Me.lblStrasse.Name = "lblStrasse"
        Me.lblStrasse.Size = New System.Drawing.Size(59, 19)
        Me.lblStrasse.TabIndex = 1
        Me.lblStrasse.Text = "Strasse"
        Me.lblStrasse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirma.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblFirma.Location = New System.Drawing.Point(6, 19)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFirma.Size = New System.Drawing.Size(53, 19)
        Me.lblFirma.TabIndex = 0
        Me.lblFirma.Text = "Firma"
        Me.lblFirma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBUSINESS
        '
        Me.PanelBUSINESS.BackgroundImage = CType(resources.GetObject("PanelBUSINESS.BackgroundImage"), System.Drawing.Image)
        Me.PanelBUSINESS.Controls.Add(Me.Label14)
        Me.PanelBUSINESS.Controls.Add(Me.Label3)
        Me.PanelBUSINESS.Controls.Add(Me.Label22)
        Me.PanelBUSINESS.Controls.Add(Me.lblGesamtBUSINESS)
        Me.PanelBUSINESS.Controls.Add(Me.Label33)
        Me.PanelBUSINESS.Controls.Add(Me.Label41)
        Me.PanelBUSINESS.Controls.Add(Me.Label34)
        Me.PanelBUSINESS.Controls.Add(Me.Label46)
        Me.PanelBUSINESS.Controls.Add(Me.Label35)
        Me.PanelBUSINESS.Controls.Add(Me.Label45)
        Me.PanelBUSINESS.Controls.Add(Me.lblVERFÜGBARKEITBUSINESS)
        Me.PanelBUSINESS.Controls.Add(Me.Label44)
        Me.PanelBUSINESS.Controls.Add(Me.Label37)
        Me.PanelBUSINESS.Controls.Add(Me.Label43)
        Me.PanelBUSINESS.Controls.Add(Me.Label38)
        Me.PanelBUSINESS.Controls.Add(Me.Label42)
        Me.PanelBUSINESS.Controls.Add(Me.Label39)
        Me.PanelBUSINESS.Controls.Add(Me.Label40)
        Me.PanelBUSINESS.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelBUSINESS.ForeColor = System.Drawing.Color.White
        Me.PanelBUSINESS.Location = New System.Drawing.Point(377, 159)
        Me.PanelBUSINESS.Name = "PanelBUSINESS"
        Me.PanelBUSINESS.Size = New System.Drawing.Size(180, 600)
        Me.PanelBUSINESS.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(24, 396)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(127, 18)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Fallback System"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(20, 566)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "monatlich"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(33, 374)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 18)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Securitypaket"
        '
        'lblGesamtBUSINESS
        '
        Me.lblGesamtBUSINESS.AutoSize = True
        Me.lblGesamtBUSINESS.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtBUSINESS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGesamtBUSINESS.Location = New System.Drawing.Point(18, 534)
        Me.lblGesamtBUSINESS.Name = "lblGesamtBUSINESS"
        Me.lblGesamtBUSINESS.Size = New System.Drawing.Size(159, 32)
        Me.lblGesamtBUSINESS.TabIndex = 2
        Me.lblGesamtBUSINESS.Text = "Wert in EUR"
        Me.lblGesamtBUSINESS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(11, 351)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 20)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "12x Datensicherung"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(24, 96)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(133, 20)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "Reaktionszeit <1h"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 288)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(163, 20)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "kostenlose Firmware*"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(18, 312)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 20)
        Me.Label46.TabIndex = 34
        Me.Label46.Text = "4x Anfahrt"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(18, 268)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(131, 20)
        Me.Label35.TabIndex = 45
        Me.Label35.Text = "2x Systemupdate"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(18, 332)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(132, 20)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "8x Serviceeinheit"
        '
        'lblVERFÜGBARKEITBUSINESS
        '
        Me.lblVERFÜGBARKEITBUSINESS.AutoSize = True
        Me.lblVERFÜGBARKEITBUSINESS.BackColor = System.Drawing.Color.Transparent
        Me.lblVERFÜGBARKEITBUSINESS.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVERFÜGBARKEITBUSINESS.Location = New System.Drawing.Point(28, 192)
        Me.lblVERFÜGBARKEITBUSINESS.Name = "lblVERFÜGBARKEITBUSINESS"
        Me.lblVERFÜGBARKEITBUSINESS.Size = New System.Drawing.Size(122, 20)
        Me.lblVERFÜGBARKEITBUSINESS.TabIndex = 44
        Me.lblVERFÜGBARKEITBUSINESS.Text = "Mo-Sa  8-18 Uhr"
        Me.lblVERFÜGBARKEITBUSINESS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(13, 246)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(150, 18)
        Me.Label44.TabIndex = 36
        Me.Label44.Text = "Leistungen pro Jahr"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 172)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(161, 18)
        Me.Label37.TabIndex = 43
        Me.Label37.Text = "Serviceverfügbarkeit"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(18, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(137, 20)
        Me.Label43.TabIndex = 37
        Me.Label43.Text = "3 Jahre Garantie*"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(35, 117)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 18)
        Me.Label38.TabIndex = 42
        Me.Label38.Text = "4h Entstörzeit"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(7, 76)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(164, 20)
        Me.Label42.TabIndex = 38
        Me.Label42.Text = "12h Vorabaustausch*"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(7, 138)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(157, 20)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "24/7 Support-Telefon"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(33, 214)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(107, 20)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "inkl. Helpdesk"
        '
        'PanelSTANDARD
        '
        Me.PanelSTANDARD.BackgroundImage = CType(resources.GetObject("PanelSTANDARD.BackgroundImage"), System.Drawing.Image)
        Me.PanelSTANDARD.Controls.Add(Me.lblErsatz5USERSTANDARD)
        Me.PanelSTANDARD.Controls.Add(Me.Label18)
        Me.PanelSTANDARD.Controls.Add(Me.Label19)
        Me.PanelSTANDARD.Controls.Add(Me.Label20)
        Me.PanelSTANDARD.Controls.Add(Me.Label21)
        Me.PanelSTANDARD.Controls.Add(Me.lblVERFÜGBARKEITSTANDARD)
        Me.PanelSTANDARD.Controls.Add(Me.Label23)
        Me.PanelSTANDARD.Controls.Add(Me.Label24)
        Me.PanelSTANDARD.Controls.Add(Me.Label25)
        Me.PanelSTANDARD.Controls.Add(Me.Label26)
        Me.PanelSTANDARD.Controls.Add(Me.Label27)
        Me.PanelSTANDARD.Controls.Add(Me.Label28)
        Me.PanelSTANDARD.Controls.Add(Me.Label29)
        Me.PanelSTANDARD.Controls.Add(Me.Label30)
        Me.PanelSTANDARD.Controls.Add(Me.Label31)
        Me.PanelSTANDARD.Controls.Add(Me.Label32)
        Me.PanelSTANDARD.Controls.Add(Me.Label2)
        Me.PanelSTANDARD.Controls.Add(Me.lblGesamtSTANDARD)
        Me.PanelSTANDARD.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelSTANDARD.ForeColor = System.Drawing.Color.White
        Me.PanelSTANDARD.Location = New System.Drawing.Point(191, 159)
        Me.PanelSTANDARD.Name = "PanelSTANDARD"
        Me.PanelSTANDARD.Size = New System.Drawing.Size(180, 600)
        Me.PanelSTANDARD.TabIndex = 7
        '
        'lblErsatz5USERSTANDARD
        '
        Me.lblErsatz5USERSTANDARD.AutoSize = True
        Me.lblErsatz5USERSTANDARD.BackColor = System.Drawing.Color.Transparent
        Me.lblErsatz5USERSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErsatz5USERSTANDARD.Location = New System.Drawing.Point(22, 396)
        Me.lblErsatz5USERSTANDARD.Name = "lblErsatz5USERSTANDARD"
        Me.lblErsatz5USERSTANDARD.Size = New System.Drawing.Size(144, 18)
        Me.lblErsatz5USERSTANDARD.TabIndex = 33
        Me.lblErsatz5USERSTANDARD.Text = "Ersatzsystem 5 User"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(35, 374)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 18)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Securitypaket"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(20, 348)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 20)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "2x Datensicherung"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 285)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 20)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "kostenlose Firmware*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 265)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(131, 20)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "1x Systemupdate"
        '
        'lblVERFÜGBARKEITSTANDARD
        '
        Me.lblVERFÜGBARKEITSTANDARD.AutoSize = True
        Me.lblVERFÜGBARKEITSTANDARD.BackColor = System.Drawing.Color.Transparent
        Me.lblVERFÜGBARKEITSTANDARD.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVERFÜGBARKEITSTANDARD.Location = New System.Drawing.Point(30, 189)
        Me.lblVERFÜGBARKEITSTANDARD.Name = "lblVERFÜGBARKEITSTANDARD"
        Me.lblVERFÜGBARKEITSTANDARD.Size = New System.Drawing.Size(117, 20)
        Me.lblVERFÜGBARKEITSTANDARD.TabIndex = 28
        Me.lblVERFÜGBARKEITSTANDARD.Text = "Mo-Fr  8-18 Uhr"
        Me.lblVERFÜGBARKEITSTANDARD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 169)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(161, 18)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "Serviceverfügbarkeit"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(37, 114)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(108, 18)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "12h Entstörzeit"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 135)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(157, 20)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "24/7 Support-Telefon"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(35, 211)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(107, 20)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "inkl. Helpdesk"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(26, 93)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(133, 20)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "Reaktionszeit <4h"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(9, 73)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(164, 20)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "24h Vorabaustausch*"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(137, 20)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "3 Jahre Garantie*"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(15, 243)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 18)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Leistungen pro Jahr"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(20, 329)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(132, 20)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "6x Serviceeinheit"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(20, 309)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 20)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "2x Anfahrt"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(20, 522)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "monatlich"
        '
        'lblGesamtSTANDARD
        '
        Me.lblGesamtSTANDARD.AutoSize = True
        Me.lblGesamtSTANDARD.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGesamtSTANDARD.Location = New System.Drawing.Point(18, 491)
        Me.lblGesamtSTANDARD.Name = "lblGesamtSTANDARD"
        Me.lblGesamtSTANDARD.Size = New System.Drawing.Size(159, 32)
        Me.lblGesamtSTANDARD.TabIndex = 2
        Me.lblGesamtSTANDARD.Text = "Wert in EUR"
        Me.lblGesamtSTANDARD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelECO
        '
        Me.PanelECO.BackgroundImage = CType(resources.GetObject("PanelECO.BackgroundImage"), System.Drawing.Image)
        Me.PanelECO.Controls.Add(Me.lblERSATZ5USER)
        Me.PanelECO.Controls.Add(Me.lblSecurityPAKETECO)
        Me.PanelECO.Controls.Add(Me.Label17)
        Me.PanelECO.Controls.Add(Me.Label16)
        Me.PanelECO.Controls.Add(Me.Label15)
        Me.PanelECO.Controls.Add(Me.lblVERFÜGBARKEIT)
        Me.PanelECO.Controls.Add(Me.Label13)
        Me.PanelECO.Controls.Add(Me.Label12)
        Me.PanelECO.Controls.Add(Me.Label11)
        Me.PanelECO.Controls.Add(Me.Label10)
        Me.PanelECO.Controls.Add(Me.Label9)
        Me.PanelECO.Controls.Add(Me.Label8)
        Me.PanelECO.Controls.Add(Me.Label7)
        Me.PanelECO.Controls.Add(Me.Label6)
        Me.PanelECO.Controls.Add(Me.Label5)
        Me.PanelECO.Controls.Add(Me.Label4)
        Me.PanelECO.Controls.Add(Me.lblGesamtECO)
        Me.PanelECO.Controls.Add(Me.Label1)
        Me.PanelECO.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelECO.ForeColor = System.Drawing.Color.White
        Me.PanelECO.Location = New System.Drawing.Point(5, 159)
        Me.PanelECO.Name = "PanelECO"
        Me.PanelECO.Size = New System.Drawing.Size(180, 600)
        Me.PanelECO.TabIndex = 6
        '
        'lblERSATZ5USER
        '
        Me.lblERSATZ5USER.AutoSize = True
        Me.lblERSATZ5USER.BackColor = System.Drawing.Color.Transparent
        Me.lblERSATZ5USER.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblERSATZ5USER.Location = New System.Drawing.Point(20, 396)
        Me.lblERSATZ5USER.Name = "lblERSATZ5USER"
        Me.lblERSATZ5USER.Size = New System.Drawing.Size(144, 18)
        Me.lblERSATZ5USER.TabIndex = 17
        Me.lblERSATZ5USER.Text = "Ersatzsystem 5 User"
        '
        'lblSecurityPAKETECO
        '
        Me.lblSecurityPAKETECO.AutoSize = True
        Me.lblSecurityPAKETECO.BackColor = System.Drawing.Color.Transparent
        Me.lblSecurityPAKETECO.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecurityPAKETECO.Location = New System.Drawing.Point(33, 374)
        Me.lblSecurityPAKETECO.Name = "lblSecurityPAKETECO"
        Me.lblSecurityPAKETECO.Size = New System.Drawing.Size(110, 18)
        Me.lblSecurityPAKETECO.TabIndex = 16
        Me.lblSecurityPAKETECO.Text = "Securitypaket"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(18, 348)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 20)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "1x Datensicherung"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 285)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(163, 20)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "kostenlose Firmware*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(18, 265)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 20)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "1x Systemupdate"
        '
        'lblVERFÜGBARKEIT
        '
        Me.lblVERFÜGBARKEIT.AutoSize = True
        Me.lblVERFÜGBARKEIT.BackColor = System.Drawing.Color.Transparent
        Me.lblVERFÜGBARKEIT.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVERFÜGBARKEIT.Location = New System.Drawing.Point(28, 189)
        Me.lblVERFÜGBARKEIT.Name = "lblVERFÜGBARKEIT"
        Me.lblVERFÜGBARKEIT.Size = New System.Drawing.Size(117, 20)
        Me.lblVERFÜGBARKEIT.TabIndex = 12
        Me.lblVERFÜGBARKEIT.Text = "Mo-Fr  8-18 Uhr"
        Me.lblVERFÜGBARKEIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 169)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(161, 18)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Serviceverfügbarkeit"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(35, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 18)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "24h Entstörzeit"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 20)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "24/7 Support-Telefon"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(33, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 20)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "inkl. Helpdesk"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 20)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Reaktionszeit <8h"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(164, 20)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "48h Vorabaustausch*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "3 Jahre Garantie*"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 18)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Leistungen pro Jahr"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 329)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "4x Serviceeinheit"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 309)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "1x Anfahrt"
        '
        'lblGesamtECO
        '
        Me.lblGesamtECO.AutoSize = True
        Me.lblGesamtECO.Font = New System.Drawing.Font("Century Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGesamtECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblGesamtECO.Location = New System.Drawing.Point(15, 461)
        Me.lblGesamtECO.Name = "lblGesamtECO"
        Me.lblGesamtECO.Size = New System.Drawing.Size(159, 32)
        Me.lblGesamtECO.TabIndex = 0
        Me.lblGesamtECO.Text = "Wert in EUR"
        Me.lblGesamtECO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(17, 493)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "monatlich"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPreisAnfahrt)
        Me.GroupBox1.Controls.Add(Me.lblPreisServiceeinheit)
        Me.GroupBox1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Silver
        Me.GroupBox1.Location = New System.Drawing.Point(5, 797)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(288, 70)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fixkosten"
        '
        'lblPreisAnfahrt
        '
        Me.lblPreisAnfahrt.AutoSize = True
        Me.lblPreisAnfahrt.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreisAnfahrt.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPreisAnfahrt.Location = New System.Drawing.Point(5, 42)
        Me.lblPreisAnfahrt.Name = "lblPreisAnfahrt"
        Me.lblPreisAnfahrt.Size = New System.Drawing.Size(144, 21)
        Me.lblPreisAnfahrt.TabIndex = 1
        Me.lblPreisAnfahrt.Text = "20 EUR je Anfahrt"
        '
        'lblPreisServiceeinheit
        '
        Me.lblPreisServiceeinheit.AutoSize = True
        Me.lblPreisServiceeinheit.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreisServiceeinheit.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblPreisServiceeinheit.Location = New System.Drawing.Point(5, 19)
        Me.lblPreisServiceeinheit.Name = "lblPreisServiceeinheit"
        Me.lblPreisServiceeinheit.Size = New System.Drawing.Size(192, 21)
        Me.lblPreisServiceeinheit.TabIndex = 0
        Me.lblPreisServiceeinheit.Text = "20 EUR je Serviceeinheit"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Silver
        Me.Label47.Location = New System.Drawing.Point(3, 877)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(419, 20)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "alle Preisangaben zzgl. der gesetzlichen Mehrwertsteuer"
        Me.Label47.UseMnemonic = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Silver
        Me.GroupBox2.Location = New System.Drawing.Point(14, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(322, 112)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ihr Evlador-Partner"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblLAUFZEITAusdruck)
        Me.GroupBox3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Silver
        Me.GroupBox3.Location = New System.Drawing.Point(320, 797)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(237, 70)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Laufzeit"
        '
        'lblLAUFZEITAusdruck
        '
        Me.lblLAUFZEITAusdruck.AutoSize = True
        Me.lblLAUFZEITAusdruck.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLAUFZEITAusdruck.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblLAUFZEITAusdruck.Location = New System.Drawing.Point(5, 19)
        Me.lblLAUFZEITAusdruck.Name = "lblLAUFZEITAusdruck"
        Me.lblLAUFZEITAusdruck.Size = New System.Drawing.Size(95, 21)
        Me.lblLAUFZEITAusdruck.TabIndex = 0
        Me.lblLAUFZEITAusdruck.Text = "36 Monate"
        '
        'Button_Drucken
        '
        Me.Button_Drucken.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button_Drucken.ForeColor = System.Drawing.Color.White
        Me.Button_Drucken.Location = New System.Drawing.Point(479, 47)
        Me.Button_Drucken.Name = "Button_Drucken"
        Me.Button_Drucken.Size = New System.Drawing.Size(75, 23)
        Me.Button_Drucken.TabIndex = 13
        Me.Button_Drucken.Text = "Drucken"
        Me.Button_Drucken.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(624, 911)
        Me.Controls.Add(Me.Button_Drucken)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelBUSINESS)
        Me.Controls.Add(Me.PanelSTANDARD)
        Me.Controls.Add(Me.PanelECO)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(640, 950)
        Me.MinimumSize = New System.Drawing.Size(640, 950)
        Me.Name = "Form2"
        Me.Text = "Evlador SLA-Tool  Ausdruck"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PanelBUSINESS.ResumeLayout(False)
        Me.PanelBUSINESS.PerformLayout()
        Me.PanelSTANDARD.ResumeLayout(False)
        Me.PanelSTANDARD.PerformLayout()
        Me.PanelECO.ResumeLayout(False)
        Me.PanelECO.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents lblStrasse As System.Windows.Forms.Label
    Friend WithEvents lblPLZOrt As System.Windows.Forms.Label
    Friend WithEvents lblGesamtECO As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblGesamtSTANDARD As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblGesamtBUSINESS As System.Windows.Forms.Label
    Friend WithEvents PanelBUSINESS As System.Windows.Forms.Panel
    Friend WithEvents PanelSTANDARD As System.Windows.Forms.Panel
    Friend WithEvents PanelECO As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblVERFÜGBARKEIT As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblSecurityPAKETECO As System.Windows.Forms.Label
    Friend WithEvents lblERSATZ5USER As System.Windows.Forms.Label
    Friend WithEvents lblErsatz5USERSTANDARD As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblVERFÜGBARKEITSTANDARD As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lblVERFÜGBARKEITBUSINESS As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblPreisAnfahrt As System.Windows.Forms.Label
    Friend WithEvents lblPreisServiceeinheit As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLAUFZEITAusdruck As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Drucken As System.Windows.Forms.Button
    Friend WithEvents lblFirma2 As System.Windows.Forms.Label
    Friend WithEvents lblTelefon As System.Windows.Forms.Label

End Class
