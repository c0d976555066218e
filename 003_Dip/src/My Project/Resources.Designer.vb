Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Dip.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property contab() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contab"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vendite() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("vendite"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
