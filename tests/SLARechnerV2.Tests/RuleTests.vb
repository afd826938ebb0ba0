' The rules the jobs rest on, related cases grouped.
Public Class RuleTests

    ''' <summary>
    ''' Round-the-clock service and the weekend option exclude each other. Checking 24/7 must clear
    ''' the weekend checkbox, its 960 and its setting.
    ''' </summary>
    <Fact>
    Public Sub TwentyFourSevenExcludesWeekendAvailability()
        Using form As Form1 = StartForm1()
            form.CheckVerfügbarkeitWEF.Checked = True
            Assert.Equal(960.0, form.VerfügbarkeitWEF)
            Assert.True(Settings.CheckWEF)

            form.CheckVerfügbarkeit247.Checked = True

            Assert.False(form.CheckVerfügbarkeitWEF.Checked)
            Assert.Equal(0.0, form.VerfügbarkeitWEF)
            Assert.Equal(2880.0, form.Verfügbarkeit247)
            Assert.False(Settings.CheckWEF)
            Assert.True(Settings.CheckService247)
            ' 2880 / 12 × 1.13
            Assert.Equal(Euro(271.2), form.lblOptionenBUSINESS.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The typed amount survives unchecking. Unchecked it counts 0, and checking again brings back
    ''' 1200 without retyping.
    ''' </summary>
    <Fact>
    Public Sub UncheckedOptionsCountZero()
        Using form As Form1 = StartForm1()
            form.CheckErsatzECO.Checked = True
            form.txtErsatzECO.Text = "1200"
            form.CheckErsatzECO.Checked = False
            form.CheckSecurityECO.Checked = False

            Assert.Equal(0, form.ErsatzECO)
            Assert.Equal(0.0, form.SecurityPaketECO)
            Assert.False(form.txtErsatzECO.Visible)
            Assert.False(form.lblSecuritypaketECOEUR.Visible)
            Assert.Equal(Euro(0), form.lblOptionenECO.Text)
            Assert.Equal(Euro(0), form.lblOptionenSTANDARD.Text)
            Assert.False(Settings.CheckErsatzECO)
            Assert.False(Settings.CheckSecurityPaketECO)

            form.CheckErsatzECO.Checked = True
            Assert.Equal(1200, form.ErsatzECO)
        End Using
    End Sub

    ''' <summary>
    ''' The service unit is a quarter of the hourly rate: 50 / 4 = 12.5.
    ''' </summary>
    <Fact>
    Public Sub HourlyRateGivesAQuarterAsServiceUnit()
        Using form As Form1 = StartForm1()
            Raise(form.Reiter_KONFIGURATION, "OnClick")
            form.txtStundenlohn.Text = "50"

            Assert.Equal(12.5, form.Serviceeinheit)
            Assert.Equal(12.5, Settings.Serviceeinheit)
            ' (500 + 4 × 12.5 + 20) / 12 × 1.13
            Assert.Equal(Euro(53.68), form.lblGrundkostenECO.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The subsidy and the term discount apply only when their percent is set and their box is
    ''' checked. Both factors multiply the margin-adjusted price: 700 / 12 × 1.13 × 0.90 × 0.95 =
    ''' 56.36.
    ''' </summary>
    <Fact>
    Public Sub SubsidyAndTermDiscountLowerTheBasePrices()
        Using form As Form1 = StartForm1()
            Raise(form.Reiter_KONFIGURATION, "OnClick")
            form.checkErweiterteOptionen.Checked = True
            form.txtAngebotsSubventionierung.Text = "10"
            form.checkAngebotSubventionierung.Checked = True
            form.txtProzentLaufzeitRabatt.Text = "5"
            form.CheckLaufzeitRabatt.Checked = True
            Raise(form.Reiter_RECHNER, "OnClick")
            form.txtHardware.Text = "6000"

            ' (600 + 80 + 20) / 12 × 1.13 × 0.90 × 0.95
            Assert.Equal(Euro(56.36), form.lblGrundkostenECO.Text)
            ' (600 + 120 + 40 + 80) / 12 × 1.13 × 0.90 × 0.95
            Assert.Equal(Euro(67.63), form.lblGrundkostenSTANDARD.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Setting Handled rejects a key. Each amount field must let through digits, Backspace
    ''' (ChrW(8)) and space, and reject letters, minus, comma and period. Text set from code, as in
    ''' J5, does not pass through this filter.
    ''' </summary>
    <Fact>
    Public Sub AmountFieldsTakeOnlyDigitsBackspaceAndSpace()
        Using form As Form1 = StartForm1()
            Dim fields = {form.txtHardware, form.txtErsatzBUSINESS, form.txtErsatzECO, form.txtPLZ, form.txtStundenlohn,
                          form.txtAnfahrt25, form.txtAnfahrt50, form.txtAnfahrt100, form.txtExpress,
                          form.txtKONFIGSecuritypaketECO, form.txtAnteilErsatzBusiness,
                          form.txtProzentLaufzeitRabatt, form.txtAngebotsSubventionierung}
            For Each field As TextBox In fields
                For Each key As Char In "07" & ChrW(8) & " "
                    Dim args As New KeyPressEventArgs(key)
                    Raise(field, "OnKeyPress", args)
                    Assert.False(args.Handled, field.Name & " refused " & AscW(key))
                Next
                For Each key As Char In "a-,."
                    Dim args As New KeyPressEventArgs(key)
                    Raise(field, "OnKeyPress", args)
                    Assert.True(args.Handled, field.Name & " took " & key)
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The expected texts differ in their spaces, and these must match exactly. The STANDARD
    ''' availability label turns bold whenever the weekend option is set, including with 24/7.
    ''' </summary>
    <Theory>
    <InlineData(False, False, "Mo-Fr  8-18 Uhr", "Mo-Sa  8-18 Uhr", False)>
    <InlineData(True, False, "Mo-So + Ft 8-18 Uhr", "Mo-So + Ft  8-18 Uhr", True)>
    <InlineData(True, True, "24h 7 Tage/Woche", "24h 7 Tage/Woche", True)>
    Public Sub SheetNamesTheAvailability(ByVal wef As Boolean, ByVal service247 As Boolean, ByVal eco As String, ByVal business As String, ByVal bold As Boolean)
        ResetSettings()
        Settings.CheckWEF = wef
        Settings.CheckService247 = service247
        Using sheet As New Form2()
            sheet.Show()
            Assert.Equal(eco, sheet.lblVERFÜGBARKEIT.Text)
            Assert.Equal(business, sheet.lblVERFÜGBARKEITBUSINESS.Text)
            Assert.Equal(bold, sheet.lblVERFÜGBARKEITSTANDARD.Font.Bold)
        End Using
    End Sub

    ''' <summary>
    ''' The settings are set directly, without Form1, so the sheet reads only what is stored.
    ''' </summary>
    <Fact>
    Public Sub SheetShowsOnlyChosenLevelsAndOptionLines()
        ResetSettings()
        Settings.DruckECO = False
        Settings.DruckBUSINESS = False
        Settings.CheckSecurityPaketECO = False
        Settings.CheckErsatzECO = True
        Using sheet As New Form2()
            sheet.Show()
            Assert.False(sheet.PanelECO.Visible)
            Assert.True(sheet.PanelSTANDARD.Visible)
            Assert.False(sheet.PanelBUSINESS.Visible)
            Assert.True(sheet.lblErsatz5USERSTANDARD.Visible)
        End Using
        ' ECO is printed again, so its option lines can be checked: the security package line is
        ' hidden and the replacement line is shown.
        Settings.DruckECO = True
        Using sheet As New Form2()
            sheet.Show()
            Assert.False(sheet.lblSecurityPAKETECO.Visible)
            Assert.True(sheet.lblERSATZ5USER.Visible)
        End Using
    End Sub
End Class
