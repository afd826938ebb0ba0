''' <summary>
''' SLA-Übersicht: zeigt, was ECO, STANDARD und BUSINESS enthalten. Wird aus der Hilfe geöffnet.
''' </summary>
Public Class Form3

End Class
