Option Strict On

''' <summary>
''' Plain holder for general project data; every property is free text except DateProjet, which is a
''' Date.
''' </summary>
Public Class Infogen

    Public Property Nom As String
    'Nom : Informations générales
    Public Property Adresse1 As String
    'Adresse1 : Informations générales
    Public Property Adresse2 As String
    'Adresse2 : Informations générales
    Public Property Ville As String
    'Ville : Informations générales
    Public Property DateProjet As Date
    'DateProjet : Informations générales
    Public Property EtudeRealiseePar As String
    'EtudeRealiseePar : Informations générales
    Public Property MaitreOuvrage As String
    'MaitreOuvrage : Informations générales

End Class
