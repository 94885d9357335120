''' <summary>
''' Holds the parameters of one Ballon record as private fields exposed through read/write
''' properties that only store and return them; properties declared without an access modifier are
''' Public in Visual Basic. Several Integer *_Type fields sit beside alternative numeric parameters
''' for the same item. The class keeps every value whatever the type says, so any choice between
''' them is made by the code that reads the object. Until set, numbers are 0 and strings are
''' Nothing.
''' </summary>
<Serializable()>
Public Class Ballon
    Private _IdBallon As Integer
    ''' <summary>
    ''' Strings start as Nothing rather than an empty string, so code that reads Fabricant or
    ''' NomBallon before they are set must allow for Nothing.
    ''' </summary>
    Private _Fabricant As String
    Private _NomBallon As String
    Private _Vtot As Single
    Private _DiamBallon As Single
    Private _HauteurBallon As Single
    ''' <summary>
    ''' Pertes_Type is kept next to Pertes_UA, Pertes_CE, Pertes_CR, Pertes_LambdaIso and
    ''' Pertes_EpIso. Setting one does not change or clear the others, so values from an earlier
    ''' choice stay in the object.
    ''' </summary>
    Private _Pertes_Type As Integer
    Private _Pertes_UA As Single

    Private _Pertes_CE As Single

    Private _Pertes_CR As Single

    Private _Pertes_LambdaIso As Single

    Private _Pertes_EpIso As Single

    ''' <summary>
    ''' EchSol_Type pairs with EchSol_UA and EchSol_Surf the same way: all are kept together, and
    ''' nothing here checks them against the type.
    ''' </summary>
    Private _EchSol_Type As Integer

    Private _EchSol_UA As Single

    Private _EchSol_Surf As Single

    Private _hr_Ech_Sol As Single

    ''' <summary>
    ''' Integer here, while Appoint.Type_Appoint and Logement.TypeAppoint are Single. Assigning from
    ''' those needs a conversion that rounds; for example, 2.5 becomes 2 under Visual Basic's
    ''' round-half-to-even rule.
    ''' </summary>
    Private _Type_Appoint As Integer

    Private _Pos_App As Single

    Private _P_Relec As Single

    ''' <summary>
    ''' EchApp_Type pairs with EchApp_UA and EchApp_Surf, again with all values kept regardless of
    ''' the type.
    ''' </summary>
    Private _EchApp_Type As Integer

    Private _EchApp_UA As Single
    Private _EchApp_Surf As Single

    Private _hr_Ech_Ap As Single
    ''' <summary>
    ''' Logement has fields with the same names and types as this one and the hr_* fields, so values
    ''' can be assigned across directly. HauteurBallon, Fabricant and the loss and exchanger type
    ''' fields have no counterpart there.
    ''' </summary>
    Private _TconsAppoint As Single
    Private _hr_PAC_bas As Single
    Private _hr_PAC_haut As Single

#Region "Export DB"

    ''' <summary>
    ''' Logement also carries an IdBallon, which is the only shared key between the two classes;
    ''' neither class holds a reference to the other.
    ''' </summary>
    Property IdBallon As Integer
        Get
            Return Me._IdBallon
        End Get
        Set(ByVal value As Integer)
            Me._IdBallon = value
        End Set
    End Property
    Property Fabricant As String
        Get
            Return Me._Fabricant
        End Get
        Set(ByVal value As String)
            Me._Fabricant = value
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
    Property HauteurBallon As Single
        Get
            Return Me._HauteurBallon
        End Get
        Set(ByVal value As Single)
            Me._HauteurBallon = value
        End Set
    End Property
    Property Pertes_Type As Integer
        Get
            Return Me._Pertes_Type
        End Get
        Set(ByVal value As Integer)
            Me._Pertes_Type = value
        End Set
    End Property
    Property Pertes_UA As Single
        Get
            Return Me._Pertes_UA
        End Get
        Set(ByVal value As Single)
            Me._Pertes_UA = value
        End Set
    End Property
    Property Pertes_CE As Single
        Get
            Return Me._Pertes_CE
        End Get
        Set(ByVal value As Single)
            Me._Pertes_CE = value
        End Set
    End Property
    Property Pertes_CR As Single
        Get
            Return Me._Pertes_CR
        End Get
        Set(ByVal value As Single)
            Me._Pertes_CR = value
        End Set
    End Property
    Property Pertes_LambdaIso As Single
        Get
            Return Me._Pertes_LambdaIso
        End Get
        Set(ByVal value As Single)
            Me._Pertes_LambdaIso = value
        End Set
    End Property
    Property Pertes_EpIso As Single
        Get
            Return Me._Pertes_EpIso
        End Get
        Set(ByVal value As Single)
            Me._Pertes_EpIso = value
        End Set
    End Property
    Property EchSol_Type As Integer
        Get
            Return Me._EchSol_Type
        End Get
        Set(ByVal value As Integer)
            Me._EchSol_Type = value
        End Set
    End Property
    Property EchSol_UA As Single
        Get
            Return Me._EchSol_UA
        End Get
        Set(ByVal value As Single)
            Me._EchSol_UA = value
        End Set
    End Property
    Property EchSol_Surf As Single
        Get
            Return Me._EchSol_Surf
        End Get
        Set(ByVal value As Single)
            Me._EchSol_Surf = value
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
    Property Type_Appoint As Integer
        Get
            Return Me._Type_Appoint
        End Get
        Set(ByVal value As Integer)
            Me._Type_Appoint = value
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
    Property EchApp_Type As Integer
        Get
            Return Me._EchApp_Type
        End Get
        Set(ByVal value As Integer)
            Me._EchApp_Type = value
        End Set
    End Property
    Property EchApp_UA As Single
        Get
            Return Me._EchApp_UA
        End Get
        Set(ByVal value As Single)
            Me._EchApp_UA = value
        End Set
    End Property
    Property EchApp_Surf As Single
        Get
            Return Me._EchApp_Surf
        End Get
        Set(ByVal value As Single)
            Me._EchApp_Surf = value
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

#End Region

End Class
