' Computes monthly and full-term prices for three service tiers (ECO, STANDARD, BUSINESS) from a
' hardware price, optional extras, travel cost, term and margin, and shows them in labels. The
' form-level fields are the shared state: Load fills them through Beispielwerte and then calls
' Zellenfuellen, which reads those fields and the checkboxes and recomputes every figure. Each
' input handler (text boxes, checkboxes, radio buttons, margin slider) first updates its field and
' then calls Zellenfuellen again. Checkbox states, travel cost, term and the three monthly totals
' are written to My.Settings as they change. Tab labels swap which panel is in front, and KeyPress
' handlers limit many text boxes to digits, backspace and space.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Beispielwerte must run before Zellenfuellen because the calculation reads Serviceeinheit,
    ''' MargeProzent, the travel rates and the percent fields that Beispielwerte sets. With fields
    ''' still at zero, every price would show 0.00.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Panel Konfiguration sichtbarkeit
        PanelSLA.Visible = False

        ' Panel Rechner Beispielwerte
        Beispielwerte()
        ' The first fill writes txtHardware.Text, which can raise txtHardware_TextChanged. That
        ' handler derives ErsatzBusiness from the hardware price and calls Zellenfuellen again
        ' before this Load handler ends.
        Zellenfuellen()

        ' Fußnote Copyright-Vermerk angezeigt
        lblCOPYRIGHT_RECHNER.Text = My.Settings.COPYRIGHT
        ' All four tab panels show the same footer text from the settings.
        lblCOPYRIGHT_KONFIGURATION.Text = My.Settings.COPYRIGHT
        lblCOPYRIGHT_DRUCKEN.Text = My.Settings.COPYRIGHT
        lblCOPYRIGHT_HILFE.Text = My.Settings.COPYRIGHT

    End Sub

    ''' <summary>
    ''' PanelSLA starts hidden in Load and is shown only from this button. The calculator panel is
    ''' then raised above the others.
    ''' </summary>
    Private Sub Button_Weiter_Click(sender As System.Object, e As System.EventArgs) Handles Button_Weiter.Click
        PanelSLA.Visible = True
        Panel_RECHNER.BringToFront()
    End Sub

    ''' <summary>
    ''' Seeds the calculator with example inputs and with the rates saved in My.Settings.
    ''' Zellenfuellen only reads these fields, so anything not set here stays at its previous value.
    ''' </summary>
    Public Sub Beispielwerte()

        Hardware = 5000                                                 ' Beispiel: "Hardware (UVP in EUR)"
        ' The setting holds a percent and the field holds a factor: 40 becomes 0.4, so a 5000
        ' hardware price gives an ErsatzBusiness of 2000 in txtHardware_TextChanged.
        AnteilErsatzBusiness = My.Settings.AnteilErsatzSystemBusiness / 100
        Laufzeit = 36                                                   '                "Betriebszeit in Monaten"
        ' Margin is a whole percent; 13 becomes the multiplier 1.13 on the next line, and
        ' tbMarge_Scroll recomputes it the same way.
        Marge = 13

        ' MargenProzent ()
        MargeProzent = (Marge / 100) + 1

        ' Both security fields start from the same setting. Zellenfuellen then sets
        ' SecurityPaketECO to zero or back to the setting, depending on CheckSecurityECO.
        SecurityPaketECO = My.Settings.Securitypaket                    '               "Security ECO optional (je Monat)"
        SecurityPaketSTANDARDBUSINESS = My.Settings.Securitypaket       '               "Security STANDARD  oder BUSINESS optional (je Monat)"

        ' Anfahrt 25km, 50km, 100km
        Anfahrt25 = My.Settings.Anfahrt25
        Anfahrt50 = My.Settings.Anfahrt50
        Anfahrt100 = My.Settings.Anfahrt100
        ' Anfahrt is the travel rate last chosen with a radio button and saved by its handler, so
        ' the previous choice is used at start.
        Anfahrt = My.Settings.Anfahrt
        Serviceeinheit = My.Settings.Serviceeinheit

        ' This amount is added only to the STANDARD base cost.
        VA24hSTANDARD = My.Settings.Vorabaustausch
        ErsatzECO = 0

        ' The availability options start at zero; Zellenfuellen recomputes them from their
        ' checkboxes on every call.
        Verfügbarkeit247 = 0
        VerfügbarkeitWEF = 0
        SecurityPaketECOCheck = True
        ' Both values stay whole percents here; Zellenfuellen turns them into deduction factors.
        LaufzeitProzent = My.Settings.LaufzeitRabatt
        AngebotsSubventionierungsProzent = My.Settings.Angebotssubventionierung

    End Sub

    ''' <summary>
    ''' Recomputes every price from the fields and checkbox states and writes them to the labels.
    ''' The checkbox blocks come first, because they set ErsatzECO, the availability amounts and
    ''' SecurityPaketECO, which the option sums below read. After that it computes the base costs,
    ''' options, monthly totals and term sums, in that order. Each checkbox branch saves its state
    ''' to My.Settings as 0 or 1. The method re-enters itself when it writes a text box or unchecks
    ''' WEF, so it keeps no running state of its own.
    ''' </summary>
    Public Sub Zellenfuellen()

        ' "Hardware (UVP in EUR)"
        txtHardware.Text = Val(Hardware)

        ' Ersatzsystem BUSINESS / AnteilErsatzBusiness
        txtErsatzBUSINESS.Text = Val(ErsatzBusiness)


        ' Ersatzsystem ECO
        If CheckErsatzECO.Checked = 0 Then
            ' When unchecked, the ECO replacement value counts as zero and its box is hidden; the
            ' text typed there stays, and the value returns when the box is checked again.
            ErsatzECO = 0
            txtErsatzECO.Visible = False
            lblErsatzECOEUR.Visible = False

            ' Save followed by Reload persists the flag immediately, not only at shutdown.
            My.Settings.CheckErsatzECO = 0
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckErsatzECO.Checked = True Then
            txtErsatzECO.Visible = True
            lblErsatzECOEUR.Visible = True
            ' The box is read again here, not only in its TextChanged handler, so re-checking the
            ' option picks up whatever is still typed in it.
            ErsatzECO = Val(txtErsatzECO.Text)

            My.Settings.CheckErsatzECO = 1
            My.Settings.Save()
            My.Settings.Reload()
        End If

        ' "Service-Level WEF / ECO"
        If CheckVerfügbarkeitWEF.Checked = 0 Then
            VerfügbarkeitWEF = 0
            My.Settings.CheckWEF = 0
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckVerfügbarkeitWEF.Checked = True Then
            ' WEF is costed as 48 service units a year and spread over months in the option sums:
            ' with Serviceeinheit 20 this gives 960, that is 80 a month before margin and 90.40
            ' with margin 13.
            VerfügbarkeitWEF = Serviceeinheit * 48
            My.Settings.CheckWEF = 1
            My.Settings.Save()
            My.Settings.Reload()
        End If

        ' "Service-Level 24/7"        
        If CheckVerfügbarkeit247.Checked = 0 Then
            Verfügbarkeit247 = 0
            My.Settings.CheckService247 = 0
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckVerfügbarkeit247.Checked = True Then
            ' WEF deaktivieren
            CheckVerfügbarkeitWEF.Checked = 0
            ' 24/7 and WEF exclude each other, and this block runs after the WEF block, so 24/7
            ' wins when both were ticked. Unchecking the WEF box above raises its CheckedChanged
            ' handler, which runs this method again before the values are set here.
            VerfügbarkeitWEF = 0
            ' 24/7 is costed as 144 service units a year: with Serviceeinheit 20 this gives 2880,
            ' that is 240 a month and 271.20 with margin 13.
            Verfügbarkeit247 = Serviceeinheit * 144
            My.Settings.CheckWEF = 0
            My.Settings.CheckService247 = 1
            My.Settings.Save()
            My.Settings.Reload()
        End If


        ' Security ECO (optional)
        If CheckSecurityECO.Checked = 0 Then
            ' When the box is unchecked, the security package adds nothing and its price label is
            ' hidden.
            SecurityPaketECO = 0
            lblSecuritypaketECOEUR.Visible = False

            My.Settings.CheckSecurityPaketECO = 0
            My.Settings.Save()
            My.Settings.Reload()
        ElseIf CheckSecurityECO.Checked = True Then
            ' The price is read from the setting each time the box is checked, so a changed
            ' configuration value takes effect here.
            SecurityPaketECO = My.Settings.Securitypaket

            My.Settings.CheckSecurityPaketECO = 1
            My.Settings.Save()
            My.Settings.Reload()

            lblSecuritypaketECOEUR.Visible = True
            lblSecuritypaketECOEUR.Text = "monatlicher Grundpreis " & SecurityPaketECO.ToString("0.00") & " EUR"
        End If

        ' "KALKULATIONSFAKTOR"     
        lblMarge.Text = Marge.ToString("0.00") & " %" & " Kalkulationsfaktor"

        ' ########################################################################################
        ' "GRUNDKOSTEN (monatlich) ECO"
        ' Anwender: (a) abzgl.Laufzeitrabatt (b) abzgl.Angebotssubventionierung (wird Schrittweise berechnet)        
        Step1 = AngebotsSubventionierungsProzent / 100
        ' Both percents become factors below 1 that are deducted; for example, 5 gives 0.95.
        FaktorSubvention = 1 - Step1

        ' The term discount is a factor the same way: 10 percent gives 0.9. Both factors apply
        ' only to the three base costs, not to the options.
        Step1 = LaufzeitProzent / 100
        FaktorLaufzeit = 1 - Step1

        ' The ECO base per year is 10 percent of the hardware price, four service units and one
        ' trip.
        Step1 = Hardware * 0.1
        Step2 = Serviceeinheit * 4
        Step3 = Step1 + Step2 + Anfahrt
        ' Laufzeit cancels out here, so the monthly base is the yearly cost divided by 12, and the
        ' term only changes the term sums. With Hardware 5000, Serviceeinheit 20, Anfahrt 20 and
        ' Marge 13: (500 + 80 + 20) / 12 × 1.13 = 56.50 with no subsidy and no term discount.
        Step4 = Step3 * Laufzeit / 12 / Laufzeit * MargeProzent * FaktorSubvention * FaktorLaufzeit

        ' The base cost is rounded to cents before it is added to the options, so each total
        ' equals the sum of the two figures shown.
        GrundkostenECO = Math.Round(Step4, 2)
        lblGrundkostenECO.Text = GrundkostenECO.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' GRUNDKOSTEN (monatlich) STANDARD
        Step1 = Hardware * 0.1
        ' STANDARD per year is 10 percent of hardware, six service units, two trips and the 24h
        ' advance exchange. With Hardware 5000, Serviceeinheit 20, Anfahrt 20 and VA24hSTANDARD
        ' 80: (500 + 120 + 40 + 80) / 12 × 1.13 = 69.68.
        Step2 = Serviceeinheit * 6
        Step3 = 2 * Anfahrt
        Step4 = Step1 + Step2 + Step3 + VA24hSTANDARD
        Step5 = Step4 * Laufzeit / 12 / Laufzeit * MargeProzent * FaktorSubvention * FaktorLaufzeit
        GrundkostenSTANDARD = Math.Round(Step5, 2)
        lblGrundkostenSTANDARD.Text = GrundkostenSTANDARD.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' GRUNDKOSTEN (monatlich) BUSINESS

        Step1 = (Hardware + ErsatzBusiness) * 0.2
        ' BUSINESS takes 20 percent of hardware plus the replacement system, eight service units
        ' and four trips. With Hardware 5000, ErsatzBusiness 2000, Serviceeinheit 20 and Anfahrt
        ' 20: (1400 + 160 + 80) / 12 × 1.13 = 154.43.
        Step2 = Serviceeinheit * 8
        Step3 = 4 * Anfahrt
        Step4 = Step1 + Step2 + Step3
        Step5 = Step4 * Laufzeit / 12 / Laufzeit * MargeProzent * FaktorSubvention * FaktorLaufzeit

        GrundkostenBUSINESS = Math.Round(Step5, 2)
        lblGrundkostenBUSINESS.Text = GrundkostenBUSINESS.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' OPTIONEN (monatlich) ECO

        Step1 = ErsatzECO * 0.1
        ' ECO options add 10 percent of the ECO replacement value to whichever availability amount
        ' is active; these are yearly figures, divided by 12 on the next line.
        Step2 = Step1 + Verfügbarkeit247 + VerfügbarkeitWEF
        Step3 = Step2 / 12
        ' The security package is already a monthly price, so it is added after the division by
        ' 12. With ErsatzECO 1000, WEF 960 and security 4: (100 + 960) / 12 + 4 = 92.33, which
        ' with margin 13 gives 104.34.
        Step4 = Step3 + SecurityPaketECO
        Step5 = Step4 * MargeProzent

        OptionenECO = Math.Round(Step5, 2)
        lblOptionenECO.Text = OptionenECO.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' OPTIONEN (monatlich) STANDARD

        ' Aus Applikationsgründen:
        ' Security-Paket !! kann nicht in STANDARD ausgewählt werden !!'

        Step1 = ErsatzECO * 0.1
        ' STANDARD options use the same ECO replacement value and availability amounts as ECO, but
        ' never include the security package.
        Step2 = Step1 + Verfügbarkeit247 + VerfügbarkeitWEF
        Step3 = Step2 / 12
        Step4 = Step3 * MargeProzent

        OptionenSTANDARD = Math.Round(Step4, 2)
        lblOptionenSTANDARD.Text = OptionenSTANDARD.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' OPTIONEN (monatlich) BUSINESS

        Step1 = Verfügbarkeit247 + VerfügbarkeitWEF
        ' BUSINESS options hold only the availability amount, because its replacement system is
        ' already part of the BUSINESS base cost. With 24/7 at 2880 and margin 13 this gives
        ' 271.20.
        Step2 = Step1 / 12 * MargeProzent

        OptionenBUSINESS = Math.Round(Step2, 2)
        lblOptionenBUSINESS.Text = OptionenBUSINESS.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' GESAMTKOSTEN (monatlich) ECO

        GesamtECO = GrundkostenECO + OptionenECO
        ' The total adds two figures that are already rounded to cents, so no further rounding is
        ' needed here.
        lblGesamtECO.Text = GesamtECO.ToString("0.00") & " EUR"

        ' The setting stores the formatted label text including " EUR", not a number. The Save and
        ' Reload after the three totals persist all three together.
        My.Settings.GesamtECO = lblGesamtECO.Text

        ' ########################################################################################

        ' ########################################################################################
        ' GESAMTKOSTEN (monatlich) STANDARD

        GesamtSTANDARD = GrundkostenSTANDARD + OptionenSTANDARD
        lblGesamtSTANDARD.Text = GesamtSTANDARD.ToString("0.00") & " EUR"

        My.Settings.GesamtSTANDARD = lblGesamtSTANDARD.Text

        ' ########################################################################################

        ' ########################################################################################
        ' GESAMTKOSTEN (monatlich) BUSINESS

        GesamtBUSINESS = GrundkostenBUSINESS + OptionenBUSINESS
        lblGesamtBUSINESS.Text = GesamtBUSINESS.ToString("0.00") & " EUR"

        My.Settings.GesamtBUSINESS = lblGesamtBUSINESS.Text
        ' ########################################################################################

        My.Settings.Save()
        ' Reload reads the settings just saved, so later reads in this method and in other
        ' handlers see the stored values.
        My.Settings.Reload()

        ' ########################################################################################
        ' GESAMTSUMME (Laufzeit) ECO
        LaufzeitECO = GesamtECO * Laufzeit
        ' The term sum multiplies the rounded monthly total by the months, for example 56.50 × 36
        ' = 2034.00. It uses the discounted base, since the term discount is already inside
        ' GrundkostenECO.
        lblLaufzeitECO.Text = LaufzeitECO.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' GESAMTSUMME (Laufzeit) STANDARD
        LaufzeitSTANDARD = GesamtSTANDARD * Laufzeit
        ' The STANDARD term sum is formed the same way from its rounded monthly total.
        lblLaufzeitSTANDARD.Text = LaufzeitSTANDARD.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        ' GESAMTSUMME (Laufzeit) BUSINESS
        LaufzeitBUSINESS = GesamtBUSINESS * Laufzeit
        ' The BUSINESS term sum is formed the same way.
        lblLaufzeitBUSINESS.Text = LaufzeitBUSINESS.ToString("0.00") & " EUR"
        ' ########################################################################################

        ' ########################################################################################
        'ZUSATZFUSSNOTE
        lblServiceeinheit.Text = Serviceeinheit.ToString("0.00") & " EUR je Serviceeinheit"
        ' The footnotes show the rates this method used above, so they change whenever
        ' DefaultWerte or the settings change those fields.
        lblVA24hSTANDARD.Text = VA24hSTANDARD.ToString("0.00") & " EUR Vorabaustausch 24 Stunden (nur STANDARD)"
        lblAnfahrtskosten.Text = Anfahrt.ToString("0.00") & " EUR je Anfahrt"

        ' ########################################################################################


    End Sub


    ''' <summary>
    ''' Each tab label is underlined while the mouse rests on it and returns to regular on leave. A
    ''' new Font is built from the current one with only the style changed.
    ''' </summary>
    Private Sub Reiter_RECHNER_MouseHover(sender As System.Object, e As System.EventArgs) Handles Reiter_RECHNER.MouseHover
        Reiter_RECHNER.Font = New System.Drawing.Font(Reiter_RECHNER.Font, FontStyle.Underline)
    End Sub

    Private Sub Reiter_RECHNER_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Reiter_RECHNER.MouseLeave
        Reiter_RECHNER.Font = New System.Drawing.Font(Reiter_RECHNER.Font, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Same hover pattern for the configuration tab.
    ''' </summary>
    Private Sub Reiter_KONFIGURATION_MouseHover(sender As System.Object, e As System.EventArgs) Handles Reiter_KONFIGURATION.MouseHover
        Reiter_KONFIGURATION.Font = New System.Drawing.Font(Reiter_KONFIGURATION.Font, FontStyle.Underline)
    End Sub

    Private Sub Reiter_KONFIGURATION_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Reiter_KONFIGURATION.MouseLeave
        Reiter_KONFIGURATION.Font = New System.Drawing.Font(Reiter_KONFIGURATION.Font, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Same hover pattern for the print tab.
    ''' </summary>
    Private Sub Reiter_DRUCKEN_MouseHover(sender As System.Object, e As System.EventArgs) Handles Reiter_DRUCKEN.MouseHover
        Reiter_DRUCKEN.Font = New System.Drawing.Font(Reiter_DRUCKEN.Font, FontStyle.Underline)
    End Sub

    Private Sub Reiter_DRUCKEN_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Reiter_DRUCKEN.MouseLeave
        Reiter_DRUCKEN.Font = New System.Drawing.Font(Reiter_DRUCKEN.Font, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Same hover pattern for the help tab.
    ''' </summary>
    Private Sub Reiter_HILFE_MouseHover(sender As System.Object, e As System.EventArgs) Handles Reiter_HILFE.MouseHover
        Reiter_HILFE.Font = New System.Drawing.Font(Reiter_HILFE.Font, FontStyle.Underline)
    End Sub

    Private Sub Reiter_HILFE_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Reiter_HILFE.MouseLeave
        Reiter_HILFE.Font = New System.Drawing.Font(Reiter_HILFE.Font, FontStyle.Regular)
    End Sub

    Private Sub Panel_RECHNER_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel_RECHNER.Paint

    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Hardware (UVP in EUR)"
    Private Sub txtHardware_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHardware.KeyPress

        ' Codes 48 to 57 (the digits), 8 (backspace) and 32 (space) pass; every other key is
        ' marked handled, so it never reaches the box. Decimal separators and minus signs are
        ' blocked, so only whole non-negative amounts can be typed. Val skips spaces, so "5 000"
        ' reads as 5000.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Ersatzsystem BUSINESS"
    Private Sub txtErsatzBUSINESS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtErsatzBUSINESS.KeyPress

        ' Same key filter for the BUSINESS replacement value.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Ersatzsystem ECO"
    Private Sub txtErsatzECO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtErsatzECO.KeyPress

        ' Same key filter for the ECO replacement value.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Security-Paket ECO"
    Private Sub txtSecuritypaketECO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************

    Private Sub txtHardware_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHardware.TextChanged
        ' A hardware change overwrites any hand-entered BUSINESS replacement value with the
        ' configured share, rounded to cents: 5000 × 0.4 = 2000. Zellenfuellen then writes that
        ' value into txtErsatzBUSINESS, whose own handler reads it back.
        Hardware = Val(txtHardware.Text)
        ErsatzBusiness = System.Math.Round(Hardware * AnteilErsatzBusiness, 2)
        Zellenfuellen()
    End Sub

    Private Sub txtErsatzBUSINESS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtErsatzBUSINESS.TextChanged
        ' A value typed here replaces the derived share until the hardware price changes again. An
        ' empty or non-numeric box gives 0 through Val.
        ErsatzBusiness = Val(txtErsatzBUSINESS.Text)
        Zellenfuellen()
    End Sub

    ''' <summary>
    ''' Checkbox handlers need no work of their own, because Zellenfuellen reads all checkbox states
    ''' directly on each call.
    ''' </summary>
    Private Sub CheckErsatzECO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckErsatzECO.CheckedChanged
        Zellenfuellen()
    End Sub

    Private Sub txtErsatzECO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtErsatzECO.TextChanged
        ' Zellenfuellen uses this value only while CheckErsatzECO is checked; otherwise it resets
        ' it to zero.
        ErsatzECO = Val(txtErsatzECO.Text)
        Zellenfuellen()
    End Sub

    Private Sub CheckVerfügbarkeitWEF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVerfügbarkeitWEF.CheckedChanged
        Zellenfuellen()
    End Sub

    Private Sub CheckSecurityECO_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSecurityECO.CheckedChanged
        Zellenfuellen()
    End Sub

    Private Sub CheckVerfügbarkeit247_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVerfügbarkeit247.CheckedChanged
        Zellenfuellen()
    End Sub

    ' #######################################################
    ' RadioAnfahrt Ausgangswert: 25 KM  (MySetting-Wert)
    Private Sub RadioAnfahrt25km_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioAnfahrt25km.CheckedChanged
        ' This handler reads the 25 km rate from the setting on each call, while the 50 km and 100
        ' km handlers use the fields loaded in Beispielwerte. The chosen rate is saved as the
        ' Anfahrt setting, which Beispielwerte reads back at the next start.
        Anfahrt25 = My.Settings.Anfahrt25
        Anfahrt = Anfahrt25

        My.Settings.Anfahrt = Anfahrt
        My.Settings.Save()
        My.Settings.Reload()

        Zellenfuellen()

    End Sub

    ' RadioAnfahrt 50 KM  (MySetting-Wert)
    Private Sub RadioAnfahrt50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioAnfahrt50.CheckedChanged
        ' Sets the 50 km rate as the active travel cost and saves it like the 25 km handler.
        Anfahrt = Anfahrt50

        My.Settings.Anfahrt = Anfahrt
        My.Settings.Save()
        My.Settings.Reload()

        Zellenfuellen()

    End Sub
    ' RadioAnfahrt 100 KM  (MySetting-Wert)
    Private Sub RadioAnfahrt100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioAnfahrt100.CheckedChanged
        ' Sets the 100 km rate as the active travel cost and saves it the same way.
        Anfahrt = Anfahrt100

        My.Settings.Anfahrt = Anfahrt
        My.Settings.Save()
        My.Settings.Reload()

        Zellenfuellen()
    End Sub
    ' #######################################################

    ' #######################################################
    Private Sub RadioLaufzeit12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLaufzeit12.CheckedChanged

        ' The term cancels out of the monthly base formulas, so changing it moves only the three
        ' term sums: 56.50 a month gives 678.00 over 12 months and 3390.00 over 60.
        Laufzeit = 12

        My.Settings.Laufzeit = Laufzeit
        My.Settings.Save()
        My.Settings.Reload()

        Zellenfuellen()

    End Sub

    Private Sub RadioLaufzeit24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLaufzeit24.CheckedChanged

        ' Same as the 12-month handler, with 24 months.
        Laufzeit = 24

        My.Settings.Laufzeit = Laufzeit
        My.Settings.Save()
        My.Settings.Reload()

        Zellenfuellen()

    End Sub

    Private Sub RadioLaufzeit36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLaufzeit36.CheckedChanged

        ' Same as the 12-month handler, with 36 months.
        Laufzeit = 36

        My.Settings.Laufzeit = Laufzeit
        My.Settings.Save()
        My.Settings.Reload()

        Zellenfuellen()

    End Sub

    Private Sub RadioLaufzeit48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLaufzeit48.CheckedChanged

        ' Same as the 12-month handler, with 48 months.
        Laufzeit = 48

        My.Settings.Laufzeit = Laufzeit
        My.Settings.Save()
        My.Settings.Reload()


        Zellenfuellen()
    End Sub

    Private Sub RadioLaufzeit60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLaufzeit60.CheckedChanged

        ' Same as the 12-month handler, with 60 months.
        Laufzeit = 60

        My.Settings.Laufzeit = Laufzeit
        My.Settings.Save()
        My.Settings.Reload()


        Zellenfuellen()
    End Sub

    ' **********************************
    ' MARGEN
    ' CALCULATOR / RECHNER
    Private Sub tbMarge_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMarge.Scroll

        ' The slider value is a whole percent. It is turned into a multiplier right away, because
        ' every price in Zellenfuellen uses MargeProzent and never reads Marge itself.
        Marge = tbMarge.Value

        ' MargenProzent ("MargeProzent" in der Funktion "ZELLENFÜLLEN")
        MargeProzent = (Marge / 100) + 1

        Zellenfuellen()

    End Sub


    ' **********************************
    Private Sub Reiter_RECHNER_Click(sender As System.Object, e As System.EventArgs) Handles Reiter_RECHNER.Click
        ' One panel is raised and the other three are sent back, so only the chosen tab's panel is
        ' visible.
        Panel_RECHNER.BringToFront()
        PanelHILFE.SendToBack()
        Panel_DRUCKEN.SendToBack()
        Panel_KONFIGURATION.SendToBack()
    End Sub

    ' **********************************
    Private Sub Reiter_KONFIGURATION_Click(sender As System.Object, e As System.EventArgs) Handles Reiter_KONFIGURATION.Click
        ' Opening the configuration tab hides the extended options and the discount inputs. It
        ' then reloads the company data and all rates from My.Settings, so the boxes always show
        ' the last saved values rather than unsaved edits.
        Panel_KONFIGURATION.BringToFront()
        Panel_RECHNER.SendToBack()
        PanelHILFE.SendToBack()
        Panel_DRUCKEN.SendToBack()
        BoxErweiterteOptionen.Visible = False
        txtProzentLaufzeitRabatt.Visible = False
        lblLaufzeitProzent.Visible = False
        txtAngebotsSubventionierung.Visible = False
        lblAngebotSubventionierungProzent.Visible = False

        ' 'Firmendaten im C-Panel sichtbar Panel (MySetting)
        txtFirma.Text = My.Settings.Firma
        txtFirma2.Text = My.Settings.Firma2
        txtTelefon.Text = My.Settings.Telefon
        txtStrasse.Text = My.Settings.Strasse
        txtPLZ.Text = My.Settings.PLZ
        txtOrt.Text = My.Settings.Ort

        ' 'Konfigurationswerte im Panel sichtbar machen (MySetting)
        txtAnteilErsatzBusiness.Text = My.Settings.AnteilErsatzSystemBusiness
        ' Amounts are shown with two decimals. The percent values are assigned as plain numbers.
        txtKONFIGSecuritypaketECO.Text = My.Settings.Securitypaket.ToString("0.00")
        txtProzentLaufzeitRabatt.Text = My.Settings.LaufzeitRabatt
        txtAngebotsSubventionierung.Text = My.Settings.Angebotssubventionierung
        txtStundenlohn.Text = My.Settings.Stundenlohn.ToString("0.00")
        txtAnfahrt25.Text = My.Settings.Anfahrt25.ToString("0.00")
        txtAnfahrt50.Text = My.Settings.Anfahrt50.ToString("0.00")
        txtAnfahrt100.Text = My.Settings.Anfahrt100.ToString("0.00")
        txtExpress.Text = My.Settings.Vorabaustausch.ToString("0.00")

        ' 'Erweiterte Optionen immer verstecken (Panel)
        checkErweiterteOptionen.Checked = False
        ' The checkboxes for subsidy and term discount stay hidden until the extended options are
        ' turned on.
        checkAngebotSubventionierung.Visible = False
        CheckLaufzeitRabatt.Visible = False

    End Sub

    ''' <summary>
    ''' Resets the configurable rates to fixed defaults, saves them to My.Settings, refreshes the
    ''' configuration boxes and recomputes the prices. The chosen travel rate in Anfahrt and the
    ''' term are left unchanged.
    ''' </summary>
    Public Sub DefaultWerte()
        Anfahrt25 = 20
        Anfahrt50 = 30
        Anfahrt100 = 50
        Serviceeinheit = 20
        ' The hourly rate is four service units: 20 × 4 = 80.
        Stundenlohn = Serviceeinheit * 4
        ' The default security price is a fifth of a service unit: 20 / 5 = 4.
        SecurityPaketECO = Serviceeinheit / 5
        VA24hSTANDARD = 80
        ' Here the share is kept as a whole percent, the form the setting and
        ' txtAnteilErsatzBusiness expect; Beispielwerte divides the setting by 100 when it loads
        ' it.
        AnteilErsatzBusiness = 40
        LaufzeitProzent = 0
        AngebotsSubventionierungsProzent = 0

        ' Aktivieren der MySettings (Default-Werte)
        My.Settings.Serviceeinheit = Serviceeinheit
        My.Settings.Anfahrt25 = Anfahrt25
        My.Settings.Anfahrt50 = Anfahrt50
        My.Settings.Anfahrt100 = Anfahrt100
        My.Settings.Securitypaket = SecurityPaketECO
        My.Settings.Vorabaustausch = VA24hSTANDARD
        My.Settings.AnteilErsatzSystemBusiness = AnteilErsatzBusiness
        My.Settings.LaufzeitRabatt = LaufzeitProzent
        My.Settings.Angebotssubventionierung = AngebotsSubventionierungsProzent
        My.Settings.Stundenlohn = Stundenlohn
        ' All defaults are saved in one call; Reload then reads them back, so later reads of the
        ' settings return the new values.
        My.Settings.Save()
        My.Settings.Reload()

        ' Panelanpassung der Konfigurationswerte
        txtStundenlohn.Text = Stundenlohn.ToString("0.00")
        txtAnfahrt25.Text = Anfahrt25.ToString("0.00")
        txtAnfahrt50.Text = Anfahrt50.ToString("0.00")
        txtAnfahrt100.Text = Anfahrt100.ToString("0.00")
        txtExpress.Text = VA24hSTANDARD.ToString("0.00")
        txtKONFIGSecuritypaketECO.Text = SecurityPaketECO.ToString("0.00")
        txtAnteilErsatzBusiness.Text = AnteilErsatzBusiness
        ErsatzBusinessnachAnteilberechnen()

        ' Prices are recomputed last, after fields, settings and boxes all hold the defaults.
        Zellenfuellen()
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "PLZ"
    Private Sub txtPLZ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPLZ.KeyPress

        ' Same key filter for the postal code, so only digits and spaces can be typed.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub
    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Stundenlohn KONFIGURATION"
    Private Sub txtStundenlohn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStundenlohn.KeyPress

        ' Same key filter for the hourly rate, so only whole amounts can be typed here.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Anfahrt 25km"
    Private Sub txtAnfahrt25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnfahrt25.KeyPress

        ' Same key filter for each of the travel-rate boxes below.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Anfahrt 50km"
    Private Sub txtAnfahrt50_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnfahrt50.KeyPress

        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Anfahrt 100km"
    Private Sub txtAnfahrt100_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnfahrt100.KeyPress

        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "EXPRESS"
    Private Sub txtExpress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExpress.KeyPress

        ' Same key filter for the advance-exchange price.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Kosten je Monat"
    Private Sub txtKONFIGSecuritypaketECO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKONFIGSecuritypaketECO.KeyPress

        ' Same key filter for the monthly security package price in the configuration panel.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub


    ' *******************************************************************************
    ' Begrenzung des Textfeldes "Ersatzsystem-Anteil BUSINESS in %"
    Private Sub txtAnteilErsatzBusiness_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnteilErsatzBusiness.KeyPress

        ' Same key filter for the BUSINESS replacement share, which is entered as a whole percent.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8, 32
            Case Else
                e.Handled = True
        End Select
    End Sub

End Class
