' Holds the form's handlers for the configuration, print and help tabs. Each edit to a
' configuration text box is parsed, copied into a form field where there is one, written to
' My.Settings and saved, and most of these handlers then call Zellenfuellen last so it sees the
' new value. Checkboxes show or hide their inputs and set or zero the matching percentage fields.
' The print tab loads stored print flags into its checkboxes, and changes to them are saved back.
' Switching tabs only changes the z-order of four panels, bringing one to the front.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Hardware Rechner"
    'Variablen:

    'END Variablen:

#End Region

    Private Sub txtProzentLaufzeitRabatt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProzentLaufzeitRabatt.KeyPress
        ' Lets through only Backspace (8), Space (32) and the digits 0 to 9 (48 to 57); setting
        ' Handled drops any other key before it reaches the box. Because Val skips blanks, a typed
        ' "1 5" is later read as 15.
        Select Case Asc(e.KeyChar)
            Case 8, 32, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    'USER EINGABEN
    Private Sub txtAngebotsSubventionierung_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngebotsSubventionierung.KeyPress
        ' Same key filter as the runtime discount box: Backspace, Space and digits only.
        Select Case Asc(e.KeyChar)
            Case 8, 32, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub checkErweiterteOptionen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkErweiterteOptionen.CheckedChanged
        ' Hiding the group does not change the Checked state of the two inner checkboxes, so any
        ' percentages they enabled stay in effect while hidden.
        If checkErweiterteOptionen.Checked = False Then
            BoxErweiterteOptionen.Visible = False
            checkAngebotSubventionierung.Visible = False
            CheckLaufzeitRabatt.Visible = False
        ElseIf checkErweiterteOptionen.Checked = True Then
            BoxErweiterteOptionen.Visible = True
            checkAngebotSubventionierung.Visible = True
            CheckLaufzeitRabatt.Visible = True
        End If
    End Sub

    Private Sub CheckLaufzeitRabatt_CheckedChanged(sender As Object, e As EventArgs) Handles CheckLaufzeitRabatt.CheckedChanged
        ' Unchecking zeroes the working percentage, and checking reloads it from the saved
        ' setting. LaufzeitProzent is set only here; typing in the box updates just the setting
        ' until the checkbox is toggled again.
        If CheckLaufzeitRabatt.Checked = False Then
            txtProzentLaufzeitRabatt.Visible = False
            lblLaufzeitProzent.Visible = False
            LaufzeitProzent = 0
        ElseIf CheckLaufzeitRabatt.Checked = True Then
            txtProzentLaufzeitRabatt.Visible = True
            lblLaufzeitProzent.Visible = True
            LaufzeitProzent = My.Settings.LaufzeitRabatt
        End If
    End Sub

    Private Sub checkAngebotSubventionierung_CheckedChanged(sender As Object, e As EventArgs) Handles checkAngebotSubventionierung.CheckedChanged
        ' Works the same way as the runtime discount: zero when unchecked, the saved value when
        ' checked, and typing updates only the setting.
        If checkAngebotSubventionierung.Checked = False Then
            txtAngebotsSubventionierung.Visible = False
            lblAngebotSubventionierungProzent.Visible = False
            AngebotsSubventionierungsProzent = 0
        ElseIf checkAngebotSubventionierung.Checked = True Then
            txtAngebotsSubventionierung.Visible = True
            lblAngebotSubventionierungProzent.Visible = True
            AngebotsSubventionierungsProzent = My.Settings.Angebotssubventionierung
        End If
    End Sub

#Region "Speichern Firma Daten"
    Private Sub txtFirma_TextChanged(sender As Object, e As EventArgs) Handles txtFirma.TextChanged
        ' Runs on every keystroke, so the settings file is saved once per character typed. Save
        ' followed by Reload keeps the in-memory settings matching what was written.
        My.Settings.Firma = txtFirma.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub txtFirma2_TextChanged(sender As Object, e As EventArgs) Handles txtFirma2.TextChanged
        My.Settings.Firma2 = txtFirma2.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub txtTelefon_TextChanged(sender As Object, e As EventArgs) Handles txtTelefon.TextChanged
        My.Settings.Telefon = txtTelefon.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub txtStrasse_TextChanged(sender As Object, e As EventArgs) Handles txtStrasse.TextChanged
        My.Settings.Strasse = txtStrasse.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub txtPLZ_TextChanged(sender As Object, e As EventArgs) Handles txtPLZ.TextChanged
        ' The postcode is kept as typed, so leading zeros stay ("01234").
        My.Settings.PLZ = txtPLZ.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub txtOrt_TextChanged(sender As Object, e As EventArgs) Handles txtOrt.TextChanged
        My.Settings.Ort = txtOrt.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
#End Region

    Private Sub button_DefaultWerte_Click(sender As Object, e As EventArgs) Handles button_DefaultWerte.Click
        DefaultWerte()
    End Sub

#Region "Konfiguration Klick Events"

    Private Sub txtStundenlohn_TextChanged(sender As Object, e As EventArgs) Handles txtStundenlohn.TextChanged
        ' Val returns 0 for empty or non-numeric text, so clearing the box stores 0. CInt rounds
        ' to even, so "12.5" becomes 12 and "13.5" becomes 14.
        Stundenlohn = CInt(Val(txtStundenlohn.Text))
        ' A service unit is a quarter of the hourly rate: 60 gives 15.
        Serviceeinheit = Stundenlohn / 4
        My.Settings.Stundenlohn = Stundenlohn
        My.Settings.Serviceeinheit = Serviceeinheit
        My.Settings.Save()
        My.Settings.Reload()
        ' Called only after the field and the setting are both updated, so it works with the new
        ' rate.
        Zellenfuellen()
    End Sub

    Private Sub txtAnfahrt25_TextChanged(sender As Object, e As EventArgs) Handles txtAnfahrt25.TextChanged
        Anfahrt25 = CInt(Val(txtAnfahrt25.Text))
        My.Settings.Anfahrt25 = Anfahrt25
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

    Private Sub txtAnfahrt50_TextChanged(sender As Object, e As EventArgs) Handles txtAnfahrt50.TextChanged
        Anfahrt50 = CInt(Val(txtAnfahrt50.Text))
        My.Settings.Anfahrt50 = Anfahrt50
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

    Private Sub txtAnfahrt100_TextChanged(sender As Object, e As EventArgs) Handles txtAnfahrt100.TextChanged
        Anfahrt100 = CInt(Val(txtAnfahrt100.Text))
        My.Settings.Anfahrt100 = Anfahrt100
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

    Private Sub txtExpress_TextChanged(sender As Object, e As EventArgs) Handles txtExpress.TextChanged
        ' The express value is kept in VA24hSTANDARD but stored under the setting named
        ' Vorabaustausch.
        VA24hSTANDARD = CInt(Val(txtExpress.Text))
        My.Settings.Vorabaustausch = VA24hSTANDARD
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

    Private Sub txtKONFIGSecuritypaketECO_TextChanged(sender As Object, e As EventArgs) Handles txtKONFIGSecuritypaketECO.TextChanged
        ' There is no CInt here, so decimals are kept. Val reads only "." as the decimal separator,
        ' so a decimal comma becomes one first: "12,5" and "12.5" both give 12.5.
        SecurityPaketECO = Val(txtKONFIGSecuritypaketECO.Text.Replace(",", "."))
        My.Settings.Securitypaket = SecurityPaketECO
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

    Private Sub txtAnteilErsatzBusiness_TextChanged(sender As Object, e As EventArgs) Handles txtAnteilErsatzBusiness.TextChanged
        ' The share is stored as a whole percentage, and no form field is set here; the next call
        ' reads it back from the settings.
        My.Settings.AnteilErsatzSystemBusiness = CInt(Val(txtAnteilErsatzBusiness.Text))
        My.Settings.Save()
        My.Settings.Reload()
        ' Must run before Zellenfuellen, because it recomputes ErsatzBusiness from the share that
        ' was just saved.
        ErsatzBusinessnachAnteilberechnen()
        Zellenfuellen()
    End Sub

    ''' <summary>
    ''' Turns the saved whole percentage into a fraction and applies it to Hardware: a share of 20
    ''' gives 0.2, and with Hardware at 1000 ErsatzBusiness becomes 200. It reads the setting, not
    ''' the text box, and depends on Hardware being current when it is called.
    ''' </summary>
    Public Sub ErsatzBusinessnachAnteilberechnen()
        AnteilErsatzBusiness = My.Settings.AnteilErsatzSystemBusiness / 100
        ErsatzBusiness = (Hardware * AnteilErsatzBusiness)
    End Sub

    Private Sub txtProzentLaufzeitRabatt_TextChanged(sender As Object, e As EventArgs) Handles txtProzentLaufzeitRabatt.TextChanged
        ' Only the stored percentage changes here; LaufzeitProzent keeps its old value until
        ' CheckLaufzeitRabatt is toggled.
        My.Settings.LaufzeitRabatt = CInt(Val(txtProzentLaufzeitRabatt.Text))
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

    Private Sub txtAngebotsSubventionierung_TextChanged(sender As Object, e As EventArgs) Handles txtAngebotsSubventionierung.TextChanged
        ' Like the runtime discount, this updates only the setting;
        ' AngebotsSubventionierungsProzent is refreshed when its checkbox changes.
        My.Settings.Angebotssubventionierung = CInt(Val(txtAngebotsSubventionierung.Text))
        My.Settings.Save()
        My.Settings.Reload()
        Zellenfuellen()
    End Sub

#End Region

#Region "Reiter Drucken"
    Private Sub Reiter_DRUCKEN_Click(sender As Object, e As EventArgs) Handles Reiter_DRUCKEN.Click
        ' Tabs are separate panels stacked in the same place; the visible one is whichever is
        ' brought to the front, so each tab handler sends the other three back.
        Panel_DRUCKEN.BringToFront()
        PanelHILFE.SendToBack()
        Panel_RECHNER.SendToBack()
        Panel_KONFIGURATION.SendToBack()
        'Checkbox Zustand einlesen:
        DruckECO = My.Settings.DruckECO
        DruckSTANDARD = My.Settings.DruckSTANDARD
        DruckBusiness = My.Settings.DruckBUSINESS
        'Falls false -> Checkbox ungecheckt, falls true Checkbox gecheckt!

        If DruckECO = False Then
            ' Setting Checked raises CheckedChanged only when the value actually changes, and that
            ' handler then writes the same value back to the settings.
            CheckDruckECO.Checked = False
        ElseIf DruckECO = True Then
            CheckDruckECO.Checked = True
        End If


        If DruckSTANDARD = False Then
            CheckDruckSTANDARD.Checked = False
        ElseIf DruckSTANDARD = True Then
            CheckDruckSTANDARD.Checked = True
        End If


        If DruckBusiness = False Then
            CheckDruckBUSINESS.Checked = False
        ElseIf DruckBusiness = True Then
            CheckDruckBUSINESS.Checked = True
        End If

    End Sub

    'Setzen der Drucken Boolians
    Private Sub CheckDruckECO_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDruckECO.CheckedChanged
        ' The field and the stored setting always mirror the checkbox, and both branches save and
        ' reload.
        If CheckDruckECO.Checked = True Then
            DruckECO = True
            My.Settings.DruckECO = True
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckDruckECO.Checked = False Then
            DruckECO = False
            My.Settings.DruckECO = False
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub CheckDruckSTANDARD_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDruckSTANDARD.CheckedChanged
        ' Same mirroring as the ECO flag, for the STANDARD print flag.
        If CheckDruckSTANDARD.Checked = True Then
            DruckSTANDARD = True
            My.Settings.DruckSTANDARD = True
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckDruckSTANDARD.Checked = False Then
            DruckSTANDARD = False
            My.Settings.DruckSTANDARD = False
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub CheckDruckBUSINESS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDruckBUSINESS.CheckedChanged
        ' Same mirroring as the ECO flag, for the Business print flag; the field is spelled
        ' DruckBusiness but the setting is DruckBUSINESS.
        If CheckDruckBUSINESS.Checked = True Then
            DruckBusiness = True
            My.Settings.DruckBUSINESS = True
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckDruckBUSINESS.Checked = False Then
            DruckBusiness = False
            My.Settings.DruckBUSINESS = False
            My.Settings.Save()
            My.Settings.Reload()
        End If
    End Sub

    Private Sub but_Drucken_Click(sender As Object, e As EventArgs) Handles but_Drucken.Click
        ' Uses the Visual Basic default instance of Form2, so repeated clicks act on that one
        ' instance instead of opening new windows.
        Form2.Show()
    End Sub


#End Region

#Region "Reiter Hilfe"
    Private Sub Reiter_HILFE_Click(sender As Object, e As EventArgs) Handles Reiter_HILFE.Click
        ' Brings the help panel to the front with the same z-order switching as the print tab, but
        ' loads no data.
        PanelHILFE.BringToFront()
        Panel_DRUCKEN.SendToBack()
        Panel_KONFIGURATION.SendToBack()
        Panel_RECHNER.SendToBack()
    End Sub

    Private Sub ButtonSLA_UEBERSICHT_Click(sender As Object, e As EventArgs) Handles ButtonSLA_UEBERSICHT.Click
        ' Opens the default instance of Form3, in the same way that the print button opens Form2.
        Form3.Show()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
#End Region

End Class
