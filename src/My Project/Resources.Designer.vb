Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Vweather.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ' The refresh's beep: a short silent placeholder.
        Friend ReadOnly Property beep_23() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("beep_23")
            End Get
        End Property

    End Module

End Namespace
