''' <summary>
''' Holds the values for one Logement: TypeLogement and ConsoRef, then a flat set of Ballon-related
''' values. Many fields (IdBallon, NomBallon, Vtot, DiamBallon, Pos_App, P_Relec, hr_Ech_Sol,
''' hr_Ech_Ap, TconsAppoint, hr_PAC_bas, hr_PAC_haut) match Ballon's in name and type, so they can
''' be assigned across directly. The losses and exchangers are held as single UA values instead of
''' Ballon's groups of a type plus parameters. The object keeps no reference to a Ballon, so later
''' changes to one are not seen here, and all properties only store and return their field.
''' </summary>
Public Class Logement
    Private _TypeLogement As String
    Private _ConsoRef As Single


    ''' <summary>
    ''' IdBallon is the only identifier that links these values to a Ballon record. The other
    ''' Ballon-named fields are not checked against it, so they can disagree with the record it
    ''' names.
    ''' </summary>
    Private _IdBallon As Integer
    Private _NomBallon As String
    Private _Vtot As Single
    Private _DiamBallon As Single
    ''' <summary>
    ''' TypeAppoint is Single, as in Appoint, while Ballon.Type_Appoint is Integer. An Integer
    ''' assigned here is kept exactly, and any fractional value is rounded when converted back to
    ''' Integer.
    ''' </summary>
    Private _TypeAppoint As Single
    ''' <summary>
    ''' UA_bal, UA_Ech_Sol and UA_Ech_App each hold one value where Ballon keeps a type field and
    ''' several alternatives; no type field is stored here.
    ''' </summary>
    Private _UA_bal As Single
    Private _Pos_App As Single
    Private _P_Relec As Single
    Private _hr_Ech_Sol As Single
    Private _hr_Ech_Ap As Single
    Private _UA_Ech_Sol As Single
    Private _UA_Ech_App As Single
    Private _TconsAppoint As Single
    Private _hr_PAC_bas As Single
    Private _hr_PAC_haut As Single


    Property TypeLogement As String
        Get
            Return Me._TypeLogement
        End Get
        Set(ByVal value As String)
            Me._TypeLogement = value
        End Set
    End Property
    Property ConsoRef As Single
        Get
            Return Me._ConsoRef
        End Get
        Set(ByVal value As Single)
            Me._ConsoRef = value
        End Set
    End Property
    Property IdBallon As Integer
        Get
            Return Me._IdBallon
        End Get
        Set(ByVal value As Integer)
            Me._IdBallon = value
        End Set
    End Property
    Property NomBallon As String
        Get
            Return Me._NomBallon
        End Get
        Set(ByVal value As String)
            Me._NomBallon = value
        End Set
    End Property
    Property Vtot As Single
        Get
            Return Me._Vtot
        End Get
        Set(ByVal value As Single)
            Me._Vtot = value
        End Set
    End Property
    Property DiamBallon As Single
        Get
            Return Me._DiamBallon
        End Get
        Set(ByVal value As Single)
            Me._DiamBallon = value
        End Set
    End Property
    Property TypeAppoint As Single
        Get
            Return Me._TypeAppoint
        End Get
        Set(ByVal value As Single)
            Me._TypeAppoint = value
        End Set
    End Property

    Property UA_bal As Single
        Get
            Return Me._UA_bal
        End Get
        Set(ByVal value As Single)
            Me._UA_bal = value
        End Set
    End Property
    Property Pos_App As Single
        Get
            Return Me._Pos_App
        End Get
        Set(ByVal value As Single)
            Me._Pos_App = value
        End Set
    End Property
    Property P_Relec As Single
        Get
            Return Me._P_Relec
        End Get
        Set(ByVal value As Single)
            Me._P_Relec = value
        End Set
    End Property
    Property hr_Ech_Sol As Single
        Get
            Return Me._hr_Ech_Sol
        End Get
        Set(ByVal value As Single)
            Me._hr_Ech_Sol = value
        End Set
    End Property
    Property hr_Ech_Ap As Single
        Get
            Return Me._hr_Ech_Ap
        End Get
        Set(ByVal value As Single)
            Me._hr_Ech_Ap = value
        End Set
    End Property
    Property UA_Ech_Sol As Single
        Get
            Return Me._UA_Ech_Sol
        End Get
        Set(ByVal value As Single)
            Me._UA_Ech_Sol = value
        End Set
    End Property
    Property UA_Ech_App As Single
        Get
            Return Me._UA_Ech_App
        End Get
        Set(ByVal value As Single)
            Me._UA_Ech_App = value
        End Set
    End Property
    Property TconsAppoint As Single
        Get
            Return Me._TconsAppoint
        End Get
        Set(ByVal value As Single)
            Me._TconsAppoint = value
        End Set
    End Property
    Property hr_PAC_bas As Single
        Get
            Return Me._hr_PAC_bas
        End Get
        Set(ByVal value As Single)
            Me._hr_PAC_bas = value
        End Set
    End Property
    Property hr_PAC_haut As Single
        Get
            Return Me._hr_PAC_haut
        End Get
        Set(ByVal value As Single)
            Me._hr_PAC_haut = value
        End Set
    End Property


End Class
