''' <summary>
''' Holds eleven Single arrays of results behind read/write properties. Every getter returns the
''' stored array itself, so writing an element through it changes this object. Every setter replaces
''' the array with whatever is given, of any length or Nothing, without copying it.
''' </summary>
<Serializable()>
Public Class Resultat

    ''' <summary>
    ''' In Visual Basic the (12) is the upper bound, so each default array has 13 elements, indices
    ''' 0 through 12. A loop For i = 1 To 12 leaves index 0 at 0.0, and For i = 0 To 12 touches all
    ''' 13.
    ''' </summary>
    Private _irr(12) As Single
    Private _besoin_ECS_theo(12) As Single
    Private _besoin_ECS_reel(12) As Single
    Private _perte_ballon(12) As Single
    Private _apport_solaire_ballon(12) As Single
    Private _apport_solaire(12) As Single
    Private _appoint_ballon(12) As Single
    Private _perte_tuyaux(12) As Single
    Private _fsol_in(12) As Single
    Private _fsol_out(12) As Single
    Private _EnergieSolaireUtile(12) As Single


    Property irr As Single()
        Get
            Return Me._irr
        End Get
        Set(ByVal value As Single())
            Me._irr = value
        End Set
    End Property


    Property besoin_ECS_theo As Single()
        Get
            Return Me._besoin_ECS_theo
        End Get
        Set(ByVal value As Single())
            Me._besoin_ECS_theo = value
        End Set
    End Property


    Property besoin_ECS_reel As Single()
        Get
            Return Me._besoin_ECS_reel
        End Get
        Set(ByVal value As Single())
            Me._besoin_ECS_reel = value
        End Set
    End Property


    Property perte_ballon As Single()
        Get
            Return Me._perte_ballon
        End Get
        Set(ByVal value As Single())
            Me._perte_ballon = value
        End Set
    End Property


    Property apport_solaire_ballon As Single()
        Get
            Return Me._apport_solaire_ballon
        End Get
        Set(ByVal value As Single())
            Me._apport_solaire_ballon = value
        End Set
    End Property


    Property apport_solaire As Single()
        Get
            Return Me._apport_solaire
        End Get
        Set(ByVal value As Single())
            Me._apport_solaire = value
        End Set
    End Property


    Property appoint_ballon As Single()
        Get
            Return Me._appoint_ballon
        End Get
        Set(ByVal value As Single())
            Me._appoint_ballon = value
        End Set
    End Property


    Property perte_tuyaux As Single()
        Get
            Return Me._perte_tuyaux
        End Get
        Set(ByVal value As Single())
            Me._perte_tuyaux = value
        End Set
    End Property


    Property fsol_in As Single()
        Get
            Return Me._fsol_in
        End Get
        Set(ByVal value As Single())
            Me._fsol_in = value
        End Set
    End Property


    Property fsol_out As Single()
        Get
            Return Me._fsol_out
        End Get
        Set(ByVal value As Single())
            Me._fsol_out = value
        End Set
    End Property


    Property EnergieSolaireUtile As Single()
        Get
            Return Me._EnergieSolaireUtile
        End Get
        Set(ByVal value As Single())
            ' If a shorter array is assigned, say of 12 elements, index 12 is out of range for
            ' code that still loops to 12. If Nothing is assigned, any element access throws
            ' NullReferenceException.
            Me._EnergieSolaireUtile = value
        End Set
    End Property


End Class
