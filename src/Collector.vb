''' <summary>
''' Holds one Collector entry as read/write properties over private fields, with no validation or
''' computed values. Its coefficient properties (SHorsTout, SEntree, eta0_SE, a1_SE, a2_SE, C_SE,
''' b0) have the same names and Single type as Capteur's public fields, so a Capteur's values can be
''' assigned across member by member. Collector adds Nom, Nombre, Slope and Azim, and keeps no
''' IdCapteur or reference back.
''' </summary>
Public Class Collector
    Private _IdCollector As Integer
    Private _Nom As String
    ''' <summary>
    ''' Nombre starts at 0 and accepts any Integer, including negatives. SHorsTout and SEntree are
    ''' stored as given and are not scaled by it.
    ''' </summary>
    Private _Nombre As Integer
    Private _SHorsTout As Single
    Private _SEntree As Single
    Private _eta0_SE As Single
    Private _a1_SE As Single
    Private _a2_SE As Single
    Private _C_SE As Single
    Private _b0 As Single
    ''' <summary>
    ''' Slope and Azim are plain Single values with no range check or unit conversion, so their unit
    ''' and sign convention are whatever the callers use consistently.
    ''' </summary>
    Private _Slope As Single
    Private _Azim As Single


    Property IdCollector As Integer
        Get
            Return Me._IdCollector
        End Get
        Set(ByVal value As Integer)
            Me._IdCollector = value
        End Set
    End Property

    Property Nom As String
        Get
            Return Me._Nom
        End Get
        Set(ByVal value As String)
            Me._Nom = value
        End Set
    End Property


    Property Nombre As Integer
        Get
            Return Me._Nombre
        End Get
        Set(ByVal value As Integer)
            Me._Nombre = value
        End Set
    End Property
    Property SHorsTout As Single
        Get
            Return Me._SHorsTout
        End Get
        Set(ByVal value As Single)
            Me._SHorsTout = value
        End Set
    End Property


    Property SEntree As Single
        Get
            Return Me._SEntree
        End Get
        Set(ByVal value As Single)
            Me._SEntree = value
        End Set
    End Property
    Property eta0_SE As Single
        Get
            Return Me._eta0_SE
        End Get
        Set(ByVal value As Single)
            Me._eta0_SE = value
        End Set
    End Property
    Property a1_SE As Single
        Get
            Return Me._a1_SE
        End Get
        Set(ByVal value As Single)
            Me._a1_SE = value
        End Set
    End Property
    Property a2_SE As Single
        Get
            Return Me._a2_SE
        End Get
        Set(ByVal value As Single)
            Me._a2_SE = value
        End Set
    End Property
    Property C_SE As Single
        Get
            Return Me._C_SE
        End Get
        Set(ByVal value As Single)
            Me._C_SE = value
        End Set
    End Property
    Property b0 As Single
        Get
            Return Me._b0
        End Get
        Set(ByVal value As Single)
            Me._b0 = value
        End Set
    End Property

    Property Slope As Single
        Get
            Return Me._Slope
        End Get
        Set(ByVal value As Single)
            Me._Slope = value
        End Set
    End Property

    Property Azim As Single
        Get
            Return Me._Azim
        End Get
        Set(ByVal value As Single)
            Me._Azim = value
        End Set
    End Property
End Class
