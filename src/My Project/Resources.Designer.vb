Option Strict On
Option Explicit On

Namespace My.Resources

    'Strongly-typed access to the resources in My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JalnoTia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Radiation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Radiation"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
