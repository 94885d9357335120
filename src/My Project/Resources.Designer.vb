Option Strict On
Option Explicit On

Namespace My.Resources

    ' Ressources de l'application (Resources.resx).
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Evredex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property


        Friend ReadOnly Property BallonElec() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BallonElec"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BallonHydrau() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BallonHydrau"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BallonPAC() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BallonPAC"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Logo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoEVREDEX() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoEVREDEX"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Titre() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Titre"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property begin() As String
            Get
                Return ResourceManager.GetString("begin")
            End Get
        End Property

        Friend ReadOnly Property _end() As String
            Get
                Return ResourceManager.GetString("_end")
            End Get
        End Property
    End Module

End Namespace
