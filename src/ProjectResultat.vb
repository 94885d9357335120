''' <summary>
''' Pairs one Project with one Resultat, both created with New up front. The properties swap
''' references and copy nothing, so shared objects stay shared.
''' </summary>
<Serializable()>
Public Class ProjectResultat
    Private _Project As New Project
    Private _Resultat As New Resultat

    Property Project As Project
        Get
            Return Me._Project
        End Get
        Set(ByVal value As Project)
            Me._Project = value
        End Set
    End Property
    Property Resultat As Resultat
        Get
            Return Me._Resultat
        End Get
        Set(ByVal value As Resultat)
            Me._Resultat = value
        End Set
    End Property

End Class
