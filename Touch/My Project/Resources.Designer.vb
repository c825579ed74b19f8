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
                    resourceMan = New Global.System.Resources.ResourceManager("Touch.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Incorrect() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Incorrect")
            End Get
        End Property

        Friend ReadOnly Property nextExercise() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nextExercise"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HomeKeys3() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HomeKeys3"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AllKeys2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AllKeys2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Numeric01() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Numeric01"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
