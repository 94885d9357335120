''' <summary>
''' Holds one Appoint record as private fields behind public read/write properties that only store
''' and return them, with no checks or logic. As a Serializable type, the .NET binary formatters
''' write its private fields, so renaming one changes the stored form.
''' </summary>
<Serializable()>
Public Class Appoint
    Private _IdAppoint As Integer
    Private _NomAppoint As String
    Private _Rpn As Single
    Private _Qp0 As Single
    Private _CO2 As Single
    ''' <summary>
    ''' Stored as Single, unlike the Integer Type_Appoint of Ballon. An Integer assigned here widens
    ''' without loss, but converting it back to Integer rounds to the nearest whole number.
    ''' </summary>
    Private _Type_Appoint As Single
#Region "Export DB"
    Property IdAppoint As Integer
        Get
            Return Me._IdAppoint
        End Get
        Set(ByVal value As Integer)
            Me._IdAppoint = value
        End Set
    End Property
    Property NomAppoint As String
        Get
            Return Me._NomAppoint
        End Get
        Set(ByVal value As String)
            Me._NomAppoint = value
        End Set
    End Property
    Property Rpn As Single
        Get
            Return Me._Rpn
        End Get
        Set(ByVal value As Single)
            Me._Rpn = value
        End Set
    End Property
    Property Qp0 As Single
        Get
            Return Me._Qp0
        End Get
        Set(ByVal value As Single)
            Me._Qp0 = value
        End Set
    End Property
    Property CO2 As Single
        Get
            Return Me._CO2
        End Get
        Set(ByVal value As Single)
            Me._CO2 = value
        End Set
    End Property
    Property Type_Appoint As Single
        Get
            Return Me._Type_Appoint
        End Get
        Set(ByVal value As Single)
            Me._Type_Appoint = value
        End Set
    End Property

#End Region

End Class
