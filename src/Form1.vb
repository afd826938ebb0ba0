<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioLaufzeit48 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtTelefon As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFirma2 As System.Windows.Forms.TextBox

    'Ziel: Rechner entwickeln der die SLA Preise je nach Konfiguration richtig ausweist
    'Ausgabe: Generierung einer Tabelle, die als Angebotsgrundlage (vor Kalkulation) dienen soll. 

    ' 1. Erfassung Basiswerte
    Public Hardware As Integer 'Anzahl Hardware
    ''' <summary>
    ''' These are plain public fields with no property logic. Writing one from outside never
    ''' recomputes or refreshes anything, so totals and labels stay stale until the calculation runs
    ''' again.
    ''' </summary>
    Public ErsatzBusiness As Double 'Kosten für Ersatz BUSINESS und höher
    Public AnteilErsatzBusiness As Double ' Anteil wievielprozent des Hardwarepreise bildet der Ersatz
    Public Anfahrt As Integer 'Anzahl Anfahrten 
    Public Anfahrt25 As Integer
    Public Anfahrt50 As Integer
    Public Anfahrt100 As Integer
    Public Laufzeit As Integer 'Finanzierungslaufzeit
    ''' <summary>
    ''' ErsatzECO holds whole euros only, unlike ErsatzBusiness. A fractional value converted with
    ''' CInt rounds half to even, so 12.5 becomes 12 and 13.5 becomes 14.
    ''' </summary>
    Public ErsatzECO As Integer ' Ersatz ECO Value

    ' 2. Erfassund Optionen
    Public VerfügbarkeitWEF As Double
    Public Verfügbarkeit247 As Double ' 24/7 Option
    Public SecurityPaketECOCheck As Boolean
    Public SecurityPaketECO As Double
    Public SecurityPaketSTANDARDBUSINESS As Double
    ''' <summary>
    ''' Marge is a whole-euro Integer, so it can take a TrackBar value directly, since
    ''' TrackBar.Value is also an Integer. MargeProzent is a separate Double, and neither field
    ''' updates the other.
    ''' </summary>
    Public Marge As Integer 'Marge in Euro
    Public MargeProzent As Double

    '3. Ausgabewerte
    Public GrundkostenECO As Double 'SLA = 12 Monate Kosten
    Public GrundkostenSTANDARD As Double
    Public GrundkostenBUSINESS As Double
    Public OptionenECO As Double ' Summe der Optionskosten
    Public OptionenSTANDARD As Double
    Public OptionenBUSINESS As Double
    Public GesamtECO As Double 'Optionen + Grundkosten
    Public GesamtSTANDARD As Double
    Public GesamtBUSINESS As Double
    Public LaufzeitECO As Double 'Aufschlag Finanzierungslaufzeit
    Public LaufzeitSTANDARD As Double
    Public LaufzeitBUSINESS As Double
    Public Serviceeinheit As Double
    Public VA24hSTANDARD As Integer
    Public Step1 As Double
    Public Step2 As Double
    Public Step3 As Double
    Public Step4 As Double
    Public Step5 As Double

    '4 Allgemeine Angebotsinfos
    Public Firma As String
    Public Strasse As String
    ''' <summary>
    ''' Because the postal code is held as a number, leading zeros are not kept. An entry of 01067
    ''' is stored as 1067 and needs formatting to be shown with five digits again.
    ''' </summary>
    Public PLZ As Integer
    Public Ort As String
    ''' <summary>
    ''' Integer percent, so only whole-number discounts can be held. A value such as 2.5 cannot be
    ''' stored without rounding.
    ''' </summary>
    Public LaufzeitProzent As Integer ' Rabatt den die Firma bekommt, wenn Laufzeit gewählt wird höher als 12 Monate
    ''' <summary>
    ''' Also an Integer percent, and the same whole-number limit applies.
    ''' </summary>
    Public AngebotsSubventionierungsProzent As Integer
    ''' <summary>
    ''' Hourly rate in whole euros, since the field is an Integer.
    ''' </summary>
    Public Stundenlohn As Integer 'Stundenlohn nach dem Angebot ersteller rechnet falls weitere arbeiten hinzukommen 
    Public FaktorLaufzeit As Double
    Public FaktorSubvention As Double

    'Dimension Drucken
    Public DruckECO As Boolean
    Public DruckSTANDARD As Boolean
    Public DruckBusiness As Boolean

    ''' <summary>
    ''' Keep InitializeComponent first. Any setup added to this constructor that uses the controls
    ''' must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally so the form's own cleanup still runs if disposing the
        ' component container throws.
        Try
            ' components is Nothing when no container was ever assigned, so the check avoids a
            ' NullReferenceException. When disposing is False the call comes from the finalizer,
            ' and other managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
