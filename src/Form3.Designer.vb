<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.GroupBoxECO = New System.Windows.Forms.GroupBox()
        Me.lblECO = New System.Windows.Forms.Label()
        Me.GroupBoxSTANDARD = New System.Windows.Forms.GroupBox()
        Me.lblSTANDARD = New System.Windows.Forms.Label()
        Me.GroupBoxBUSINESS = New System.Windows.Forms.GroupBox()
        Me.lblBUSINESS = New System.Windows.Forms.Label()
        Me.GroupBoxECO.SuspendLayout()
        Me.GroupBoxSTANDARD.SuspendLayout()
        Me.GroupBoxBUSINESS.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxECO
        '
        Me.GroupBoxECO.Controls.Add(Me.lblECO)
        Me.GroupBoxECO.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxECO.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBoxECO.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxECO.Name = "GroupBoxECO"
        Me.GroupBoxECO.Size = New System.Drawing.Size(190, 400)
        Me.GroupBoxECO.TabIndex = 0
        Me.GroupBoxECO.TabStop = False
        Me.GroupBoxECO.Text = "ECO"
        '
        'lblECO
        '
        Me.lblECO.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECO.ForeColor = System.Drawing.Color.Black
        Me.lblECO.Location = New System.Drawing.Point(8, 24)
        Me.lblECO.Name = "lblECO"
        Me.lblECO.Size = New System.Drawing.Size(176, 368)
        Me.lblECO.TabIndex = 0
        Me.lblECO.Text = "3 Jahre Garantie*" & vbCrLf & _
            "48h Vorabaustausch*" & vbCrLf & _
            "Reaktionszeit <8h" & vbCrLf & _
            "24h Entstörzeit" & vbCrLf & _
            "24/7 Support-Telefon" & vbCrLf & _
            "inkl. Helpdesk" & vbCrLf & _
            "Serviceverfügbarkeit" & vbCrLf & _
            "Mo-Fr 8-18 Uhr" & vbCrLf & _
            "" & vbCrLf & _
            "Leistungen pro Jahr" & vbCrLf & _
            "1x Systemupdate" & vbCrLf & _
            "kostenlose Firmware*" & vbCrLf & _
            "1x Anfahrt" & vbCrLf & _
            "4x Serviceeinheit" & vbCrLf & _
            "1x Datensicherung" & vbCrLf & _
            "" & vbCrLf & _
            "optional" & vbCrLf & _
            "Securitypaket" & vbCrLf & _
            "Ersatzsystem 5 User"
        '
        'GroupBoxSTANDARD
        '
        Me.GroupBoxSTANDARD.Controls.Add(Me.lblSTANDARD)
        Me.GroupBoxSTANDARD.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSTANDARD.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBoxSTANDARD.Location = New System.Drawing.Point(212, 12)
        Me.GroupBoxSTANDARD.Name = "GroupBoxSTANDARD"
        Me.GroupBoxSTANDARD.Size = New System.Drawing.Size(190, 400)
        Me.GroupBoxSTANDARD.TabIndex = 1
        Me.GroupBoxSTANDARD.TabStop = False
        Me.GroupBoxSTANDARD.Text = "STANDARD"
        '
        'lblSTANDARD
        '
        Me.lblSTANDARD.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTANDARD.ForeColor = System.Drawing.Color.Black
        Me.lblSTANDARD.Location = New System.Drawing.Point(8, 24)
        Me.lblSTANDARD.Name = "lblSTANDARD"
        Me.lblSTANDARD.Size = New System.Drawing.Size(176, 368)
        Me.lblSTANDARD.TabIndex = 0
        Me.lblSTANDARD.Text = "3 Jahre Garantie*" & vbCrLf & _
            "24h Vorabaustausch*" & vbCrLf & _
            "Reaktionszeit <4h" & vbCrLf & _
            "12h Entstörzeit" & vbCrLf & _
            "24/7 Support-Telefon" & vbCrLf & _
            "inkl. Helpdesk" & vbCrLf & _
            "Serviceverfügbarkeit" & vbCrLf & _
            "Mo-Fr 8-18 Uhr" & vbCrLf & _
            "" & vbCrLf & _
            "Leistungen pro Jahr" & vbCrLf & _
            "1x Systemupdate" & vbCrLf & _
            "kostenlose Firmware*" & vbCrLf & _
            "2x Anfahrt" & vbCrLf & _
            "6x Serviceeinheit" & vbCrLf & _
            "2x Datensicherung" & vbCrLf & _
            "Securitypaket" & vbCrLf & _
            "" & vbCrLf & _
            "optional" & vbCrLf & _
            "Ersatzsystem 5 User"
        '
        'GroupBoxBUSINESS
        '
        Me.GroupBoxBUSINESS.Controls.Add(Me.lblBUSINESS)
        Me.GroupBoxBUSINESS.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBUSINESS.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBoxBUSINESS.Location = New System.Drawing.Point(412, 12)
        Me.GroupBoxBUSINESS.Name = "GroupBoxBUSINESS"
        Me.GroupBoxBUSINESS.Size = New System.Drawing.Size(190, 400)
        Me.GroupBoxBUSINESS.TabIndex = 2
        Me.GroupBoxBUSINESS.TabStop = False
        Me.GroupBoxBUSINESS.Text = "BUSINESS"
        '
        'lblBUSINESS
        '
        Me.lblBUSINESS.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBUSINESS.ForeColor = System.Drawing.Color.Black
        Me.lblBUSINESS.Location = New System.Drawing.Point(8, 24)
        Me.lblBUSINESS.Name = "lblBUSINESS"
        Me.lblBUSINESS.Size = New System.Drawing.Size(176, 368)
        Me.lblBUSINESS.TabIndex = 0
        Me.lblBUSINESS.Text = "3 Jahre Garantie*" & vbCrLf & _
            "12h Vorabaustausch*" & vbCrLf & _
            "Reaktionszeit <1h" & vbCrLf & _
            "4h Entstörzeit" & vbCrLf & _
            "24/7 Support-Telefon" & vbCrLf & _
            "inkl. Helpdesk" & vbCrLf & _
            "Serviceverfügbarkeit" & vbCrLf & _
            "Mo-Sa 8-18 Uhr" & vbCrLf & _
            "" & vbCrLf & _
            "Leistungen pro Jahr" & vbCrLf & _
            "2x Systemupdate" & vbCrLf & _
            "kostenlose Firmware*" & vbCrLf & _
            "4x Anfahrt" & vbCrLf & _
            "8x Serviceeinheit" & vbCrLf & _
            "12x Datensicherung" & vbCrLf & _
            "Securitypaket" & vbCrLf & _
            "Fallback System"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(614, 450)
        Me.Controls.Add(Me.GroupBoxECO)
        Me.Controls.Add(Me.GroupBoxSTANDARD)
        Me.Controls.Add(Me.GroupBoxBUSINESS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.Text = "SLA Übersicht"
        Me.GroupBoxECO.ResumeLayout(False)
        Me.GroupBoxSTANDARD.ResumeLayout(False)
        Me.GroupBoxBUSINESS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxECO As System.Windows.Forms.GroupBox
    Friend WithEvents lblECO As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSTANDARD As System.Windows.Forms.GroupBox
    Friend WithEvents lblSTANDARD As System.Windows.Forms.Label
    Friend WithEvents GroupBoxBUSINESS As System.Windows.Forms.GroupBox
    Friend WithEvents lblBUSINESS As System.Windows.Forms.Label
End Class
