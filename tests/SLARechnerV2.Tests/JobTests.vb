' One test a job, each run as a user runs it: through Form1 and the forms it opens.
Public Class JobTests

    ''' <summary>
    ''' StartForm1 resets the stored settings, so every price comes from the default rates and a
    ''' hardware value of 5000. The first click on Button_Weiter, labelled "Start", must swap the
    ''' welcome text for PanelSLA with the calculator in front. ECO works out as (500 + 4 × 20 + 20)
    ''' / 12 × 1.13 = 56.50.
    ''' </summary>
    <Fact>
    Public Sub J1_StartShowsWelcomeThenCalculatorWithExamplePrices()
        Using form As Form1 = StartForm1()
            Assert.False(form.PanelSLA.Visible)
            Assert.NotEmpty(form.TextBox2.Text)
            Assert.Equal("Start", form.Button_Weiter.Text)

            form.Button_Weiter.PerformClick()

            Assert.True(form.PanelSLA.Visible)
            Assert.Same(form.Panel_RECHNER, PanelInFront(form))
            ' Euro formats with the current culture, so these strings match only while the form
            ' formats its prices the same way.
            Assert.Equal(Euro(56.5), form.lblGrundkostenECO.Text)
            Assert.Equal(Euro(69.68), form.lblGrundkostenSTANDARD.Text)
            Assert.Equal(Euro(154.43), form.lblGrundkostenBUSINESS.Text)
            Assert.Equal(Settings.COPYRIGHT, form.lblCOPYRIGHT_RECHNER.Text)
            ' Without this check, the equality above would also pass when the setting and the
            ' label were both empty.
            Assert.NotEmpty(form.lblCOPYRIGHT_RECHNER.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The steps build on each other: hardware stays at 6000, and the ECO options carry over into
    ''' the later checks. There is no button to recalculate, so every Text or Checked change must
    ''' update the prices by itself.
    ''' </summary>
    <Fact>
    Public Sub J2_CalculatorFollowsEveryInput()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()

            form.txtHardware.Text = "6000"
            ' The BUSINESS replacement value follows from the default share of 40 %: 6000 × 0.4 =
            ' 2400.
            Assert.Equal("2400", form.txtErsatzBUSINESS.Text)
            ' (8400 × 0.2 + 8 × 20 + 4 × 20) / 12 × 1.13
            Assert.Equal(Euro(180.8), form.lblGrundkostenBUSINESS.Text)

            ' Overwriting the derived value replaces it in the formula: (7500 × 0.2 + 240) / 12 ×
            ' 1.13 = 163.85.
            form.txtErsatzBUSINESS.Text = "1500"
            Assert.Equal(Euro(163.85), form.lblGrundkostenBUSINESS.Text)

            ' The amount field appears only while its checkbox is checked. It is filled after the
            ' check, so the typed value is what gets priced.
            form.CheckErsatzECO.Checked = True
            form.txtErsatzECO.Text = "1200"
            Assert.True(form.txtErsatzECO.Visible)
            ' (120 / 12 + 4) × 1.13
            Assert.Equal(Euro(15.82), form.lblOptionenECO.Text)

            form.CheckVerfügbarkeitWEF.Checked = True
            ' The weekend option adds 960 / 12 × 1.13 = 90.40 to the 15.82 already there, giving
            ' 106.22.
            Assert.Equal(Euro(106.22), form.lblOptionenECO.Text)

            ' A 100 km trip costs 50 instead of 20, and with hardware at 6000 the percentage part
            ' of ECO is 600.
            form.RadioAnfahrt100.Checked = True
            ' (600 + 80 + 50) / 12 × 1.13
            Assert.Equal(Euro(68.74), form.lblGrundkostenECO.Text)

            form.RadioLaufzeit12.Checked = True
            ' The expected value is built from the form's own GesamtECO, so only the
            ' multiplication by the 12-month term is under test.
            Assert.Equal(Euro(form.GesamtECO * 12), form.lblLaufzeitECO.Text)

            ' Setting Value from code raises ValueChanged but not Scroll, so the user's scroll is
            ' raised by hand. The new margin of 10 % turns the factor 1.13 into 1.10.
            form.tbMarge.Value = 10
            Raise(form.tbMarge, "OnScroll")
            ' (600 + 80 + 50) / 12 × 1.10
            Assert.Equal(Euro(66.92), form.lblGrundkostenECO.Text)
        End Using
    End Sub

    ''' <summary>
    ''' PanelInFront takes the panel that really lies under a point in the tab area, not just one
    ''' whose Visible is set. RECHNER comes last, so the calculator is in front again when the loop
    ''' ends.
    ''' </summary>
    <Fact>
    Public Sub J3_TabsBringTheirPanelToTheFrontAndUnderlineOnHover()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()
            Dim tabs = {form.Reiter_KONFIGURATION, form.Reiter_DRUCKEN, form.Reiter_HILFE, form.Reiter_RECHNER}
            Dim panels = {form.Panel_KONFIGURATION, form.Panel_DRUCKEN, form.PanelHILFE, form.Panel_RECHNER}
            For index As Integer = 0 To tabs.Length - 1
                Raise(tabs(index), "OnClick")
                Assert.Same(panels(index), PanelInFront(form))

                Raise(tabs(index), "OnMouseHover")
                Assert.True(tabs(index).Font.Underline)
                Raise(tabs(index), "OnMouseLeave")
                Assert.False(tabs(index).Font.Underline)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' There is no save button, so the form must write each address field to the settings as it
    ''' changes.
    ''' </summary>
    <Fact>
    Public Sub J4_AddressIsStoredAndIsThereAfterARestart()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()
            Raise(form.Reiter_KONFIGURATION, "OnClick")
            form.txtFirma.Text = "Muster GmbH"
            form.txtFirma2.Text = "Erika Muster"
            form.txtTelefon.Text = "030 123456"
            form.txtStrasse.Text = "Hauptstrasse 1"
            form.txtPLZ.Text = "01067"
            form.txtOrt.Text = "Dresden"
        End Using

        ' Reload reads back what was stored, so the second form shows persisted values, not values
        ' still in memory. The second form is opened directly because StartForm1 would delete the
        ' stored file.
        Settings.Reload()
        Using form As New Form1()
            form.Show()
            form.Button_Weiter.PerformClick()
            Raise(form.Reiter_KONFIGURATION, "OnClick")
            Assert.Equal("Muster GmbH", form.txtFirma.Text)
            Assert.Equal("Erika Muster", form.txtFirma2.Text)
            Assert.Equal("030 123456", form.txtTelefon.Text)
            Assert.Equal("Hauptstrasse 1", form.txtStrasse.Text)
            Assert.Equal("01067", form.txtPLZ.Text)
            Assert.Equal("Dresden", form.txtOrt.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The rates are typed on the KONFIGURATION tab, yet the calculator labels must follow at once.
    ''' </summary>
    <Fact>
    Public Sub J5_RatesAreStoredPricesFollowAndDefaultsComeBack()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()
            Raise(form.Reiter_KONFIGURATION, "OnClick")

            form.txtStundenlohn.Text = "100"
            form.txtExpress.Text = "90"
            form.txtKONFIGSecuritypaketECO.Text = "6"
            form.txtAnfahrt50.Text = "35"
            form.txtAnteilErsatzBusiness.Text = "50"
            ' An hourly rate of 100 gives a service unit of a quarter of it, 25.
            Assert.Equal(25.0, Settings.Serviceeinheit)
            Assert.Equal(35, Settings.Anfahrt50)
            ' ECO (500 + 100 + 20) / 12 × 1.13, STANDARD (500 + 150 + 40 + 90) / 12 × 1.13,
            ' BUSINESS ((5000 + 2500) × 0.2 + 200 + 80) / 12 × 1.13
            Assert.Equal(Euro(58.38), form.lblGrundkostenECO.Text)
            Assert.Equal(Euro(73.45), form.lblGrundkostenSTANDARD.Text)
            Assert.Equal(Euro(167.62), form.lblGrundkostenBUSINESS.Text)
            ' The ECO security package of 6 yields 6 × 1.13 = 6.78.
            Assert.Equal(Euro(6.78), form.lblOptionenECO.Text)
            ' The stored rate of 35 for a 50 km trip replaces the 20: (500 + 100 + 35) / 12 × 1.13
            ' = 59.80.
            form.RadioAnfahrt50.Checked = True
            Assert.Equal(Euro(59.8), form.lblGrundkostenECO.Text)

            form.checkErweiterteOptionen.Checked = True
            Assert.True(form.BoxErweiterteOptionen.Visible)
            Assert.True(form.checkAngebotSubventionierung.Visible)
            Assert.True(form.CheckLaufzeitRabatt.Visible)
            ' The tab shows a stored 4.5 as "4,50" under a German culture; the comma must not cut it.
            form.txtKONFIGSecuritypaketECO.Text = "4,50"
            ' The stored value is 4.5, so the text was read as a decimal number, not stopped at
            ' the comma.
            Assert.Equal(4.5, Settings.Securitypaket)

            ' The defaults must reset every rate, including the derived service unit.
            form.button_DefaultWerte.PerformClick()
            Assert.Equal(80, Settings.Stundenlohn)
            Assert.Equal(20.0, Settings.Serviceeinheit)
            Assert.Equal(30, Settings.Anfahrt50)
            Assert.Equal(80, Settings.Vorabaustausch)
            Assert.Equal(4.0, Settings.Securitypaket)
            Assert.Equal(40, Settings.AnteilErsatzSystemBusiness)
            ' Val stops at the first character it cannot read, so both "80" and "80,00" in the
            ' field give 80.
            Assert.Equal(80.0, Val(form.txtStundenlohn.Text))
        End Using
    End Sub

    ''' <summary>
    ''' After the defaults are restored, the share of 40 must still act as 40 %. With it, 6000 gives
    ''' 2400 and the same base price of 180.80 as in J2.
    ''' </summary>
    <Fact>
    Public Sub DefaultValuesKeepTheReplacementShareAFraction()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()
            Raise(form.Reiter_KONFIGURATION, "OnClick")
            Assert.Equal("40", form.txtAnteilErsatzBusiness.Text)

            form.button_DefaultWerte.PerformClick()
            Raise(form.Reiter_RECHNER, "OnClick")
            form.txtHardware.Text = "6000"

            Assert.Equal("2400", form.txtErsatzBUSINESS.Text)
            Assert.Equal(Euro(180.8), form.lblGrundkostenBUSINESS.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The print checkbox writes its setting at once. The sheet that but_Drucken opens takes its
    ''' levels and options from the settings. OpenForm throws if more than one Form2 is open, so
    ''' each sheet is disposed by its Using block.
    ''' </summary>
    <Fact>
    Public Sub J6_PreviewShowsAddressTotalsAndOnlyTheChosenLevels()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()
            Raise(form.Reiter_KONFIGURATION, "OnClick")
            form.txtFirma.Text = "Muster GmbH"
            form.txtPLZ.Text = "10115"
            form.txtOrt.Text = "Berlin"
            Raise(form.Reiter_RECHNER, "OnClick")
            form.CheckVerfügbarkeitWEF.Checked = True
            form.RadioLaufzeit24.Checked = True
            Raise(form.Reiter_DRUCKEN, "OnClick")
            form.CheckDruckSTANDARD.Checked = False
            Assert.False(Settings.DruckSTANDARD)

            form.but_Drucken.PerformClick()

            Using sheet As Form2 = OpenForm(Of Form2)()
                Assert.NotNull(sheet)
                Assert.Equal("Muster GmbH", sheet.lblFirma.Text)
                Assert.Equal("10115 Berlin", sheet.lblPLZOrt.Text)
                Assert.Equal(form.lblGesamtECO.Text, sheet.lblGesamtECO.Text)
                Assert.Equal(form.lblGesamtBUSINESS.Text, sheet.lblGesamtBUSINESS.Text)
                ' The default service unit and trip price are both 20.
                Assert.Equal("20 EUR je Serviceeinheit", sheet.lblPreisServiceeinheit.Text)
                Assert.Equal("20 EUR je Anfahrt", sheet.lblPreisAnfahrt.Text)
                Assert.Equal("24 Monate", sheet.lblLAUFZEITAusdruck.Text)
                Assert.Equal("Mo-So + Ft 8-18 Uhr", sheet.lblVERFÜGBARKEIT.Text)
                Assert.True(sheet.lblSecurityPAKETECO.Visible)
                ' The ECO replacement line stays hidden because that option is unchecked by
                ' default. The security package is checked by default, so its line shows.
                Assert.False(sheet.lblERSATZ5USER.Visible)
                Assert.True(sheet.PanelECO.Visible)
                Assert.False(sheet.PanelSTANDARD.Visible)
                Assert.True(sheet.PanelBUSINESS.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub J7_PrintOpensThePreviewAndPrintsToThePdfPrinter()
        ' A PDF counts as new only if the number of files in this folder grows past the count
        ' taken here.
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
        Dim preview As PrintPreviewDialog = Nothing
        ResetSettings()
        ' ShowDialog on the preview blocks this thread. The Forms timer ticks inside the dialog's
        ' message loop, finds the preview and presses its first toolbar button. It then closes the
        ' dialog so the click returns. The timer stops first, so the tick runs once.
        Using sheet As New Form2(), timer As New Timer() With {.Interval = 500}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       preview = OpenForm(Of PrintPreviewDialog)()
                                       If preview Is Nothing Then Return
                                       Try
                                           Dim bar As ToolBar = preview.Controls.OfType(Of ToolBar)().First()
                                           Raise(bar, "OnButtonClick", New ToolBarButtonClickEventArgs(bar.Buttons(0)))
                                       Finally
                                           preview.Close()
                                       End Try
                                   End Sub
            sheet.Show()
            timer.Start()
            sheet.Button_Drucken.PerformClick()
        End Using

        ' A preview that is not Nothing proves the dialog opened and the button press reached it.
        Assert.NotNull(preview)
        ' The printed file can appear after Print has returned, so the folder is polled every 250
        ' ms for up to 30 seconds.
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do While Date.Now < deadline AndAlso (Not Directory.Exists(folder) OrElse Directory.GetFiles(folder, "*.pdf").Length = before)
            Threading.Thread.Sleep(250)
        Loop
        Assert.True(Directory.GetFiles(folder, "*.pdf").Length > before, "no PDF in " & folder)
    End Sub

    <Fact>
    Public Sub J8_HelpShowsItsTextAndOpensTheOverview()
        Using form As Form1 = StartForm1()
            form.Button_Weiter.PerformClick()
            Raise(form.Reiter_HILFE, "OnClick")
            Assert.Same(form.PanelHILFE, PanelInFront(form))
            ' The help text must mention the default values that the KONFIGURATION tab can
            ' restore.
            Assert.Contains("Default-Werte", form.TextBox1.Text)

            form.ButtonSLA_UEBERSICHT.PerformClick()

            Using overview As Form3 = OpenForm(Of Form3)()
                Assert.NotNull(overview)
                Assert.Equal("SLA Übersicht", overview.Text)
            End Using
        End Using
    End Sub
End Class
