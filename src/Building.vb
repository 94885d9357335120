''' <summary>
''' Holds building-level values as plain read/write properties: four numbered NbLogement counts,
''' numbered like Project's Logement1 to Logement4, plus NbEtage, NbLog_Palier, TconsECS and
''' Appoint. The class holds no reference to those Logement objects, so matching a count to a
''' Logement rests on the number alone.
''' </summary>
Public Class Building
    ''' <summary>
    ''' All counts start at 0 and are not checked, so negative values are accepted.
    ''' </summary>
    Private _NbEtage As Integer
    Private _NbLogement1 As Integer
    Private _NbLogement2 As Integer
    Private _NbLogement3 As Integer
    Private _NbLogement4 As Integer
    Private _NbLog_Palier As Integer

    Private _TconsECS As Single
    ''' <summary>
    ''' Integer, like Ballon.Type_Appoint but unlike the Single Type_Appoint of Appoint. Nothing
    ''' here limits which values are allowed.
    ''' </summary>
    Private _Appoint As Integer

    Property NbEtage As Integer
        Get
            Return Me._NbEtage
        End Get
        Set(ByVal value As Integer)
            Me._NbEtage = value
        End Set
    End Property

    Property NbLogement1 As Integer
        Get
            Return Me._NbLogement1
        End Get
        Set(ByVal value As Integer)
            Me._NbLogement1 = value
        End Set
    End Property
    Property NbLogement2 As Integer
        Get
            Return Me._NbLogement2
        End Get
        Set(ByVal value As Integer)
            Me._NbLogement2 = value
        End Set
    End Property

    Property NbLogement3 As Integer
        Get
            Return Me._NbLogement3
        End Get
        Set(ByVal value As Integer)
            Me._NbLogement3 = value
        End Set
    End Property
    Property NbLogement4 As Integer
        Get
            Return Me._NbLogement4
        End Get
        Set(ByVal value As Integer)
            Me._NbLogement4 = value
        End Set
    End Property
    Property NbLog_Palier As Integer
        Get
            Return Me._NbLog_Palier
        End Get
        Set(ByVal value As Integer)
            Me._NbLog_Palier = value
        End Set
    End Property
    Property TconsECS As Single
        Get
            Return Me._TconsECS
        End Get
        Set(ByVal value As Single)
            Me._TconsECS = value
        End Set
    End Property
    Property Appoint As Integer
        Get
            Return Me._Appoint
        End Get
        Set(ByVal value As Integer)
            Me._Appoint = value
        End Set
    End Property

End Class
