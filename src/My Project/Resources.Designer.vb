Namespace My.Resources

    'Stark typisierter Zugriff auf die Ressourcen in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("SLA_Rechner_V2.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property SLA_Background_Panel2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SLA_Background_Panel2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
