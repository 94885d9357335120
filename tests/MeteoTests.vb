''' <summary>Hourly weather: a file chosen by the user, and the rules of LectureFichierMeteo.</summary>
Public Class MeteoTests

    ''' <summary>
    ''' Writes a weather file in the format LectureFichierMeteo reads: 500 W/m² at noon of each of
    ''' the 365 days (182.5 kWh/m² a year), 10 °C all year; change alters a row's seven fields.
    ''' </summary>
    Public Shared Function EcrireMeteo(ByVal nom As String, Optional ByVal lignes As Integer = 8761, Optional ByVal change As Action(Of Integer, String()) = Nothing, Optional ByVal latitude As String = "44.25") As String
        ' The GUID prefix gives each call its own file in the temp folder, so tests that reuse a
        ' name such as "bon.txt" never read each other's file.
        Dim chemin = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & "-" & nom)
        Using w As New StreamWriter(chemin)
            w.WriteLine("Testville" & vbTab & latitude)
            ' With the default 8761 rows, h runs from 0 to 8760, so the day column h \ 24 reaches
            ' 365 on the last row alone. Noon rows are h = 12, 36, …, 8748, which is 365 rows: 365
            ' × 500 Wh = 182.5 kWh/m².
            For h = 0 To lignes - 1
                ' Field order as LectureFichierMeteo_RepereChaqueFaute uses it: 0 hour, 1 day, 2
                ' global irradiation, 3 diffuse irradiation, 4 outside temperature, 5 relative
                ' humidity, 6 cold-water temperature.
                Dim champs = {CStr(h), CStr(h \ 24), If(h Mod 24 = 12, "500", "0"), If(h Mod 24 = 12, "100", "0"), "10", "70", "12"}
                ' The callback gets the row's array before it is joined, so changes made in place
                ' are what gets written.
                If change IsNot Nothing Then change(h, champs)
                w.WriteLine(String.Join(vbTab, champs))
            Next
        End Using
        Return chemin
    End Function

    <Fact>
    Public Sub FichierExterne_BonFichierDevientLeClimat_MauvaisNeChangeRien()
        EtudeTests.NouvelleEtude()
        Dim bon = EcrireMeteo("bon.txt")
        ' A single row, hour 4000, has its global irradiation set to 1500, above the 1200 that the
        ' fault test shows is still accepted.
        Dim mauvais = EcrireMeteo("mauvais.txt", change:=Sub(h, c) If h = 4000 Then c(2) = "1500")

        ' The messages returned are the texts of the dialogs shown while the actions run; the file
        ' dialog is answered with the bad file.
        Dim messages = Dialogues(Sub()
                                     Principal.InfoGene.SelectedIndex = 0
                                     Cliquer(Principal.RadioButton_DonneesClimatiques_Fichier)
                                     Assert.True(Principal.GroupBox_DonneesClimatiques_Fichier.Visible)
                                     Cliquer(Principal.Button_SelectionnerFichierClimatique)
                                 End Sub, dialogue:=Sub(f) ChoisirFichier(f, mauvais))
        ' One message naming the faulty column is the only dialog. The checks that follow show
        ' that the study keeps its library station 13 (Chambery) untouched.
        Assert.Equal({"Erreur sur la colonne ""Irradiation Globale""."}, messages)
        Executer(Sub()
                     Assert.Equal(13, Principal.Project.Meteo.IdStation)
                     Assert.Equal("Chambery", Principal.Project.Meteo.Station)
                     Assert.Equal("Chambery-14-mtgn.txt", Principal.Project.Meteo.fichier)
                 End Sub)

        Dialogues(Sub() Cliquer(Principal.Button_SelectionnerFichierClimatique), dialogue:=Sub(f) ChoisirFichier(f, bon))
        Executer(Sub()
                     ' The labels show the latitude with one decimal and the yearly irradiation as
                     ' a whole number (182 for 182.5), while Latitude itself keeps 44.25.
                     Assert.Equal("44.2", Principal.LabelFichierMeteo_Lat.Text)
                     Assert.Equal("10", Principal.LabelFichierMeteo_TempExt.Text)
                     Assert.Equal("182", Principal.LabelFichierMeteo_Irrad.Text)
                     ' A file chosen by the user is recorded as station 1000 under the name read
                     ' from its header line, and BibliothequeMeteo is cleared.
                     Assert.Equal(1000, Principal.Project.Meteo.IdStation)
                     Assert.Equal("Testville", Principal.Project.Meteo.Station)
                     Assert.Equal(44.25F, Principal.Project.Meteo.Latitude)
                     Assert.Equal(bon, Principal.Project.Meteo.fichier)
                     Assert.False(Principal.Project.Meteo.BibliothequeMeteo)
                     ' Back to the library: its station is the study's climate again.
                     Cliquer(Principal.RadioButton_DonneesClimatiques_Biblio)
                     Assert.Equal(13, Principal.Project.Meteo.IdStation)
                     Assert.Equal("Chambery-14-mtgn.txt", Principal.Project.Meteo.fichier)
                 End Sub)
    End Sub

    Private Shared Function Lire(ByVal chemin As String, ByRef nom As String, ByRef latitude As Single, ByRef temperature As Single, ByRef irradiation As Single, ByRef lignes As Integer) As String
        ' VB array bounds are inclusive, so this holds rows 0 to 8770 and columns 0 to 12, room
        ' for the 8761 rows the tests write.
        Dim tableau(8770, 12) As String
        Dim entete(12) As String
        Dim colonnes As Integer
        Dim message As String = Nothing
        ' The result comes back only through the ByRef arguments and the message, which is "OK" or
        ' an error code.
        Evredex.LectureFichierMeteo(chemin, nom, latitude, temperature, irradiation, tableau, entete, lignes, colonnes, message)
        Return message
    End Function

    <Fact>
    Public Sub LectureFichierMeteo_BonFichier_DonneLesTotaux()
        Dim nom As String = Nothing, latitude, temperature, irradiation As Single, lignes As Integer
        Assert.Equal("OK", Lire(EcrireMeteo("bon.txt"), nom, latitude, temperature, irradiation, lignes))
        Assert.Equal("Testville", nom)
        Assert.Equal(44.25F, latitude)
        Assert.Equal(10.0F, temperature)
        Assert.Equal(182.5F, irradiation)
        ' The header line is not counted: 8761 is the number of data rows written.
        Assert.Equal(8761, lignes)
    End Sub

    <Fact>
    Public Sub LectureFichierMeteo_RepereChaqueFaute()
        Dim nom As String = Nothing, latitude, temperature, irradiation As Single, lignes As Integer
        ' Each tuple gives the field index to spoil on one row, the value put there, and the code
        ' expected. Apart from "chaud", each value lies just past a bound, for example day 366
        ' when 365 is valid, and 36 and -16 for the outside temperature.
        Dim fautes = {Tuple.Create(1, "366", "ErreurSurColonneJour"),
                      Tuple.Create(2, "1201", "ErreurSurColonneIrradGlob"),
                      Tuple.Create(3, "-1", "ErreurSurColonneIrradDiffus"),
                      Tuple.Create(4, "36", "ErreurSurColonneTempExt"),
                      Tuple.Create(4, "-16", "ErreurSurColonneTempExt"),
                      Tuple.Create(5, "101", "ErreurSurColonneHumRelat"),
                      Tuple.Create(6, "31", "ErreurSurColonneTempEauFroide"),
                      Tuple.Create(0, "51", "ErreurSurColonneHeure"),
                      Tuple.Create(4, "chaud", "ErreurSurColonneTempExt")}
        For Each faute In fautes
            ' VB gives each For Each iteration a fresh faute, so the lambda sees this tuple. Only
            ' row 50 is spoiled, and its hour field becomes 51.
            Dim fichier = EcrireMeteo("faute.txt", change:=Sub(h, c) If h = 50 Then c(faute.Item1) = faute.Item2)
            Assert.Equal(faute.Item3, Lire(fichier, nom, latitude, temperature, irradiation, lignes))
        Next
        Assert.Equal("NombreLigneInsuffisant", Lire(EcrireMeteo("court.txt", 8000), nom, latitude, temperature, irradiation, lignes))
        ' Even when the file is rejected for being too short, lignes still reports the 8000 rows
        ' read.
        Assert.Equal(8000, lignes)
        Assert.Equal("ErreurLatitude", Lire(EcrireMeteo("latitude.txt", latitude:="91"), nom, latitude, temperature, irradiation, lignes))
        ' No call creates this path, so the reader reports that it cannot open the file.
        Assert.Equal("ErreurFichier", Lire(Path.Combine(Path.GetTempPath(), "absent-meteo.txt"), nom, latitude, temperature, irradiation, lignes))
    End Sub

End Class
