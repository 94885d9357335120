''' <summary>
''' Holds one Meteo station record as read/write properties over private fields, with no validation,
''' lookup or file access. Until set, numbers are 0, strings are Nothing and BibliothequeMeteo is
''' False.
''' </summary>
Public Class Meteo
    Private _IdStation As Integer
    Private _Station As String
    ''' <summary>
    ''' Latitude and Longitude are Single values with about seven significant digits and no range or
    ''' sign check.
    ''' </summary>
    Private _Latitude As Single
    Private _Longitude As Single
    Private _TextBase As Single
    Private _TEF_Av As Single
    Private _dtampl As Single
    ''' <summary>
    ''' Departement is a Single, not a String, so only numeric values fit. Whole numbers are exact
    ''' up to 16,777,216, and text that is not a number cannot be stored.
    ''' </summary>
    Private _Departement As Single
    Private _Altitude As Single
    ''' <summary>
    ''' fichier is a free String; nothing here checks it against IdStation, Station or
    ''' BibliothequeMeteo.
    ''' </summary>
    Private _fichier As String

    ''' <summary>
    ''' BibliothequeMeteo starts False and is not tied to any other field, so setting it does not
    ''' change fichier or the station values.
    ''' </summary>
    Private _BibliothequeMeteo As Boolean
    Property IdStation As Integer
        Get
            Return Me._IdStation
        End Get
        Set(ByVal value As Integer)
            Me._IdStation = value
        End Set
    End Property
    Property Station As String
        Get
            Return Me._Station
        End Get
        Set(ByVal value As String)
            Me._Station = value
        End Set
    End Property
    Property Latitude As Single
        Get
            Return Me._Latitude
        End Get
        Set(ByVal value As Single)
            Me._Latitude = value
        End Set
    End Property
    Property Longitude As Single
        Get
            Return Me._Longitude
        End Get
        Set(ByVal value As Single)
            Me._Longitude = value
        End Set
    End Property
    Property TextBase As Single
        Get
            Return Me._TextBase
        End Get
        Set(ByVal value As Single)
            Me._TextBase = value
        End Set
    End Property
    Property TEF_Av As Single
        Get
            Return Me._TEF_Av
        End Get
        Set(ByVal value As Single)
            Me._TEF_Av = value
        End Set
    End Property
    Property dtampl As Single
        Get
            Return Me._dtampl
        End Get
        Set(ByVal value As Single)
            Me._dtampl = value
        End Set
    End Property
    Property Departement As Single
        Get
            Return Me._Departement
        End Get
        Set(ByVal value As Single)
            Me._Departement = value
        End Set
    End Property
    Property Altitude As Single
        Get
            Return Me._Altitude
        End Get
        Set(ByVal value As Single)
            Me._Altitude = value
        End Set
    End Property
    Property fichier As String
        Get
            Return Me._fichier
        End Get
        Set(ByVal value As String)
            Me._fichier = value
        End Set
    End Property
    Property BibliothequeMeteo As Boolean
        Get
            Return Me._BibliothequeMeteo
        End Get
        Set(ByVal value As Boolean)
            Me._BibliothequeMeteo = value
        End Set
    End Property


End Class
