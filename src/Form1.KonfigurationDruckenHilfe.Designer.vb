Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtOrt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPLZ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtStrasse As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents lblFirma As System.Windows.Forms.Label

    Friend WithEvents BoxErweiterteOptionen As System.Windows.Forms.GroupBox
    Friend WithEvents txtKONFIGSecuritypaketECO As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents checkErweiterteOptionen As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtExpress As System.Windows.Forms.TextBox
    Friend WithEvents lblExpress As System.Windows.Forms.Label
    Friend WithEvents txtAnfahrt100 As System.Windows.Forms.TextBox
    Friend WithEvents lblAnfahrt100 As System.Windows.Forms.Label
    Friend WithEvents txtAnfahrt50 As System.Windows.Forms.TextBox
    Friend WithEvents lblAnfahrt50 As System.Windows.Forms.Label
    Friend WithEvents txtAnfahrt25 As System.Windows.Forms.TextBox
    Friend WithEvents lblAnfahrt25 As System.Windows.Forms.Label
    Friend WithEvents txtStundenlohn As System.Windows.Forms.TextBox
    Friend WithEvents lblStundenlohn As System.Windows.Forms.Label
    Friend WithEvents txtAnteilErsatzBusiness As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents button_DefaultWerte As System.Windows.Forms.Button
    Friend WithEvents lblAngebotSubventionierungProzent As System.Windows.Forms.Label
    Friend WithEvents txtAngebotsSubventionierung As System.Windows.Forms.TextBox
    Friend WithEvents checkAngebotSubventionierung As System.Windows.Forms.CheckBox
    Friend WithEvents lblLaufzeitProzent As System.Windows.Forms.Label
    Friend WithEvents txtProzentLaufzeitRabatt As System.Windows.Forms.TextBox
    Friend WithEvents CheckLaufzeitRabatt As System.Windows.Forms.CheckBox
    Friend WithEvents lblAnfahrtskosten As System.Windows.Forms.Label
    Friend WithEvents Panel_DRUCKEN As System.Windows.Forms.Panel
    Friend WithEvents but_Drucken As System.Windows.Forms.Button
    Friend WithEvents DruckBox As System.Windows.Forms.GroupBox
    Friend WithEvents CheckDruckECO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDruckBUSINESS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDruckSTANDARD As System.Windows.Forms.CheckBox
    Friend WithEvents lblCOPYRIGHT_DRUCKEN As System.Windows.Forms.Label
    Friend WithEvents lblCOPYRIGHT_KONFIGURATION As System.Windows.Forms.Label
    Friend WithEvents lblCOPYRIGHT_RECHNER As System.Windows.Forms.Label
    Friend WithEvents PanelHILFE As System.Windows.Forms.Panel
    Friend WithEvents lblCOPYRIGHT_HILFE As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSLA_UEBERSICHT As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioLaufzeit60 As System.Windows.Forms.RadioButton
End Class
