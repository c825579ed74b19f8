Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The resources of My Project/Resources.resx, looked up by name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TouchConfig.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Incorrect() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Incorrect")
            End Get
        End Property
    End Module
End Namespace
