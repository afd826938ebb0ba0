' Fills a printable quote sheet from saved application settings and offers two ways to print it.
' On load, company, total and price labels are copied from My.Settings, two service flags pick the
' text and weight of the three availability labels, and print flags show or hide each service
' panel. PrintForm copies the form's client area into the shared bitmap formImage with GDI BitBlt,
' then prints PrintDocument1, whose PrintPage handler draws that bitmap. So the handler relies on
' PrintForm having filled formImage first. The Drucken button instead previews the live form
' through the PowerPacks PrintForm component.
Imports System.Drawing.Printing
Public Class Form2

    ''' <summary>
    ''' GDI raster operation that copies source pixels to the destination unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    Private formImage As Bitmap

    Public Sub PrintForm()
        Dim screenGraphic As Graphics = Me.CreateGraphics()
        ' Frees the previous capture before replacing it, so repeated prints do not keep old
        ' bitmaps alive.
        If formImage IsNot Nothing Then formImage.Dispose()
        ' Passing the screen Graphics gives the bitmap the screen's resolution.
        formImage = New Bitmap(Me.Width, Me.Height, screenGraphic)
        Dim MemGraphic As Graphics = Graphics.FromImage(formImage)
        ' While an HDC is held, its Graphics object cannot be used, so each handle is released
        ' before that Graphics is disposed.
        Dim dc1 As IntPtr = screenGraphic.GetHdc
        Dim dc2 As IntPtr = MemGraphic.GetHdc
        ' Copies only the client area to the bitmap's top-left corner, taking the pixels as they
        ' currently appear on screen.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, Me.ClientRectangle.X, Me.ClientRectangle.Y, SRCCOPY)
        screenGraphic.ReleaseHdc(dc1)
        screenGraphic.Dispose()
        MemGraphic.ReleaseHdc(dc2)
        MemGraphic.Dispose()

        Dim pn As New PrintDialog
        ' Printing raises PrintDocument1.PrintPage, which draws the bitmap captured above.
        pn.Document = PrintDocument1

        ' The document is printed only when the dialog is confirmed; on cancel the capture stays
        ' in formImage until the next call.
        If (pn.ShowDialog = DialogResult.OK) Then
            PrintDocument1.Print()
        End If

        screenGraphic.Dispose()
    End Sub
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal x As Integer, ByVal y As Integer, ByVal Width As Integer, ByVal Height As Integer, _
                                                     ByVal hdcSrc As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Boolean
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the capture at the page origin. HasMorePages is never set, so each print job has a
        ' single page.
        e.Graphics.DrawImage(formImage, 0, 0)
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Anzeigen des Users für den Ausdruck
        lblFirma.Text = My.Settings.Firma
        lblFirma2.Text = My.Settings.Firma2
        lblTelefon.Text = My.Settings.Telefon
        lblStrasse.Text = My.Settings.Strasse
        ' Postcode and town share one label, separated by a space.
        lblPLZOrt.Text = My.Settings.PLZ & " " & My.Settings.Ort

        lblGesamtECO.Text = My.Settings.GesamtECO
        lblGesamtSTANDARD.Text = My.Settings.GesamtSTANDARD
        lblGesamtBUSINESS.Text = My.Settings.GesamtBUSINESS

        'Preise anzeigen
        lblPreisServiceeinheit.Text = My.Settings.Serviceeinheit & " EUR je Serviceeinheit"
        lblPreisAnfahrt.Text = My.Settings.Anfahrt & " EUR je Anfahrt"
        lblLAUFZEITAusdruck.Text = My.Settings.Laufzeit & " Monate"

        If My.Settings.CheckSecurityPaketECO = False Then
            lblSecurityPAKETECO.Visible = False
        ElseIf My.Settings.CheckSecurityPaketECO = True Then
            lblSecurityPAKETECO.Visible = True
        End If

        If My.Settings.CheckErsatzECO = False Then
            lblERSATZ5USER.Visible = False
            lblErsatz5USERSTANDARD.Visible = False
        ElseIf My.Settings.CheckErsatzECO = True Then
            lblERSATZ5USER.Visible = True
            lblErsatz5USERSTANDARD.Visible = True
        End If

        'Verfügbarkeit Labeltext und Fonteigenschaft einstellen
        If My.Settings.CheckService247 = False And My.Settings.CheckWEF = False Then
            lblVERFÜGBARKEIT.Text = "Mo-Fr  8-18 Uhr"
            ' Bold marks an extended service and regular marks the basic hours. The new Font is
            ' built from the label's current one.
            lblVERFÜGBARKEIT.Font = New Font(lblVERFÜGBARKEIT.Font, FontStyle.Regular)
        ElseIf My.Settings.CheckService247 = True Then
            lblVERFÜGBARKEIT.Text = "24h 7 Tage/Woche"
            lblVERFÜGBARKEIT.Font = New Font(lblVERFÜGBARKEIT.Font, FontStyle.Bold)
        ElseIf My.Settings.CheckWEF = True Then
            lblVERFÜGBARKEIT.Text = "Mo-So + Ft 8-18 Uhr"
            lblVERFÜGBARKEIT.Font = New Font(lblVERFÜGBARKEIT.Font, FontStyle.Bold)
        End If

        'Verfügbarkeit style STANDARD
        If My.Settings.CheckService247 = False And My.Settings.CheckWEF = False Then
            lblVERFÜGBARKEITSTANDARD.Text = "Mo-Fr  8-18 Uhr"
            lblVERFÜGBARKEITSTANDARD.Font = New Font(lblVERFÜGBARKEITSTANDARD.Font, FontStyle.Regular)
        ElseIf My.Settings.CheckService247 = True Then
            lblVERFÜGBARKEITSTANDARD.Text = "24h 7 Tage/Woche"
            lblVERFÜGBARKEITSTANDARD.Font = New Font(lblVERFÜGBARKEITSTANDARD.Font, FontStyle.Bold)
        ElseIf My.Settings.CheckWEF = True Then
            lblVERFÜGBARKEITSTANDARD.Text = "Mo-So + Ft  8-18 Uhr"
            lblVERFÜGBARKEITSTANDARD.Font = New Font(lblVERFÜGBARKEITSTANDARD.Font, FontStyle.Bold)
        End If

        'Verfügbarkeit style BUSINESS
        If My.Settings.CheckService247 = False And My.Settings.CheckWEF = False Then
            ' In the basic case BUSINESS shows Monday to Saturday, while ECO and STANDARD show
            ' Monday to Friday.
            lblVERFÜGBARKEITBUSINESS.Text = "Mo-Sa  8-18 Uhr"
            lblVERFÜGBARKEITBUSINESS.Font = New Font(lblVERFÜGBARKEITBUSINESS.Font, FontStyle.Regular)
        ElseIf My.Settings.CheckService247 = True Then
            lblVERFÜGBARKEITBUSINESS.Text = "24h 7 Tage/Woche"
            lblVERFÜGBARKEITBUSINESS.Font = New Font(lblVERFÜGBARKEITBUSINESS.Font, FontStyle.Bold)
        ElseIf My.Settings.CheckWEF = True Then
            lblVERFÜGBARKEITBUSINESS.Text = "Mo-So + Ft  8-18 Uhr"
            lblVERFÜGBARKEITBUSINESS.Font = New Font(lblVERFÜGBARKEITBUSINESS.Font, FontStyle.Bold)
        End If

        'Bestimmt ob das jeweilige Leistungsdesign Gedruckt werden soll oder nicht
        If My.Settings.DruckECO = False Then
            PanelECO.Visible = False
        ElseIf My.Settings.DruckECO = True Then
            PanelECO.Visible = True
        End If
        If My.Settings.DruckSTANDARD = False Then
            PanelSTANDARD.Visible = False
        ElseIf My.Settings.DruckSTANDARD = True Then
            PanelSTANDARD.Visible = True
        End If
        If My.Settings.DruckBUSINESS = False Then
            PanelBUSINESS.Visible = False
        ElseIf My.Settings.DruckBUSINESS = True Then
            PanelBUSINESS.Visible = True
        End If
    End Sub


    Private Sub EvladorLogo_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Runs the screen capture and opens the print dialog.
        PrintForm()
    End Sub

    Private Sub EvladorLogo_MouseHover(ByVal sender As Object, ByVal e As EventArgs)
        ' Shows a hand cursor while the pointer rests on the logo.
        Cursor.Current = Cursors.Hand
    End Sub

    Private Sub EvladorLogo_MouseLeave(ByVal sender As Object, ByVal e As EventArgs)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Button_Drucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Drucken.Click
        Dim SPrint As New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
        SPrint.Form = Me
        ' Opens a print preview of the form instead of printing it straight away.
        SPrint.PrintAction = PrintAction.PrintToPreview
        SPrint.Print()
    End Sub
End Class
