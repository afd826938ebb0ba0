' Drives the forms as the program joins them. Every test starts from the default settings in a
' fresh XDG_DATA_HOME (set by tests/run.sh); tests run one after another, since they share them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Program

    Friend ReadOnly Property Settings As Global.SLA_Rechner_V2.My.MySettings
        Get
            Return Global.SLA_Rechner_V2.My.MySettings.Default
        End Get
    End Property

    ' Mono's Reset only resets the values in memory; deleting the stored file resets them for good.
    Friend Sub ResetSettings()
        For Each file As String In Directory.GetFiles(Environment.GetEnvironmentVariable("XDG_DATA_HOME"), "user.config", SearchOption.AllDirectories)
            IO.File.Delete(file)
        Next
        Settings.Reset()
    End Sub

    ' Resets the stored settings and opens Form1 as the program does at start.
    Friend Function StartForm1() As Form1
        ResetSettings()
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Raises an event as a user action would, through the control's protected On... method.
    Friend Sub Raise(ByVal control As Control, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        control.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, New Object() {If(args, EventArgs.Empty)})
        Application.DoEvents()
    End Sub

    ' The panel a user sees in the middle of the tab area.
    Friend Function PanelInFront(ByVal form As Form1) As Control
        Dim container As Control = form.PanelSLA
        Dim point As New Point(500, 300)
        Do
            Dim child As Control = container.GetChildAtPoint(point)
            If Not TypeOf child Is Panel Then Return container
            point -= New Size(child.Location)
            container = child
        Loop
    End Function

    Friend Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    Friend Function Euro(ByVal value As Double) As String
        Return value.ToString("0.00") & " EUR"
    End Function
End Module
