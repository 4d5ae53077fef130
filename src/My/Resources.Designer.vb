Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private ReadOnly resourceMan As New Global.System.Resources.ResourceManager("RS_GUI_PopStationMD.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property Game() As Global.System.Drawing.Bitmap
            Get
                Return CType(resourceMan.GetObject("Game"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
