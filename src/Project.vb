''' <summary>
''' Groups the inputs of one Project as references to Infogen, Meteo, Collector, Building and four
''' Logement objects. Each field is created with New when the Project is built, so the getters
''' return a usable object unless a setter has been given Nothing. Getters return the live object,
''' so changing a property of it changes this Project. A setter stores the given reference without
''' copying it, so two Projects given the same object share it. As a Serializable type, every object
''' it holds must be serializable too for the .NET binary formatters to write it.
''' </summary>
<Serializable()>
Public Class Project
    Private _InfoGen As New Infogen
    Private _Meteo As New Meteo
    Private _Collector As New Collector
    Private _Building As New Building
    Private _Logement1 As New Logement
    Private _Logement2 As New Logement
    Private _Logement3 As New Logement
    Private _Logement4 As New Logement

    Property InfoGen As Infogen
        Get
            Return Me._InfoGen
        End Get
        Set(ByVal value As Infogen)
            Me._InfoGen = value
        End Set
    End Property
    Property Meteo As Meteo
        Get
            Return Me._Meteo
        End Get
        Set(ByVal value As Meteo)
            Me._Meteo = value
        End Set
    End Property
    Property Collector As Collector
        Get
            Return Me._Collector
        End Get
        Set(ByVal value As Collector)
            Me._Collector = value
        End Set
    End Property
    Property Building As Building
        Get
            Return Me._Building
        End Get
        Set(ByVal value As Building)
            Me._Building = value
        End Set
    End Property
    Property Logement1 As Logement
        Get
            Return Me._Logement1
        End Get
        Set(ByVal value As Logement)
            Me._Logement1 = value
        End Set
    End Property
    Property Logement2 As Logement
        Get
            Return Me._Logement2
        End Get
        Set(ByVal value As Logement)
            Me._Logement2 = value
        End Set
    End Property
    Property Logement3 As Logement
        Get
            Return Me._Logement3
        End Get
        Set(ByVal value As Logement)
            Me._Logement3 = value
        End Set
    End Property
    Property Logement4 As Logement
        Get
            Return Me._Logement4
        End Get
        Set(ByVal value As Logement)
            Me._Logement4 = value
        End Set
    End Property

End Class
