Option Strict On
Option Explicit On

Namespace My.Resources

    'Clase de recursos fuertemente tipados para buscar cadenas traducidas, etc.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Wellaro.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_exit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lapiz() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lapiz"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property papelera() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("papelera"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
