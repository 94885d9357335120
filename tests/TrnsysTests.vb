''' <summary>The calculation with TRNSYS (its stand-in), and the comparison of the two engines.</summary>
Public Class TrnsysTests

    ''' <summary>
    ''' This shadows Ecran.Cliquer inside this class, which is why the file-selection steps below
    ''' call Ecran.Cliquer by name. It moves to the results tab before clicking and returns any
    ''' dialog texts, so Assert.Empty means the calculation ran without a message.
    ''' </summary>
    Private Shared Function Cliquer(ByVal bouton As Button) As List(Of String)
        Return Dialogues(Sub()
                             Principal.InfoGene.SelectedTab = Principal.TabPage_Resultats
                             bouton.PerformClick()
                         End Sub)
    End Function

    <Fact>
    Public Sub Trnsys_RemplitLesGrillesDepuisLeDeck_JanvierCompris()
        EtudeTests.NouvelleEtude()
        Assert.Empty(Cliquer(Principal.CalculTRNSYS))
        Dim solaire20 As Single
        Executer(Sub()
                     Dim r = Principal.Resultat
                     Assert.True(r.apport_solaire_ballon(0) > 0)
                     ' These checks pin the balance for the first month: solar input to the tank
                     ' is collector gain minus pipe loss, and the solar fraction is that input
                     ' over input plus backup.
                     Assert.Equal(r.apport_solaire(0) - r.perte_tuyaux(0), r.apport_solaire_ballon(0))
                     Assert.Equal(r.apport_solaire_ballon(0) / (r.apport_solaire_ballon(0) + r.appoint_ballon(0)), r.fsol_in(0))
                     Assert.Equal(Math.Floor(r.apport_solaire_ballon(0)).ToString(), Principal.DataGridResultatsMensuels.Rows(0).Cells(1).Value)
                     Assert.NotEqual("0", Principal.DataGridResultatsMensuels.Rows(0).Cells(5).Value)
                     Assert.Equal(12, Principal.ChartCapteur.Series(0).Points.Count)
                     Assert.NotEqual("", Principal.LabelCO2evite.Text)
                     Assert.Equal("TRNSYS Météo Type 9", Principal.NoyauCalcul)
                     ' Index 12 comes after the twelve monthly entries. After the collector count
                     ' becomes 40, a second run must raise it.
                     solaire20 = r.apport_solaire_ballon(12)
                     Principal.NombreCapteur.Text = "40"
                 End Sub)
        Assert.Empty(Cliquer(Principal.CalculTRNSYS))
        Executer(Sub() Assert.True(Principal.Resultat.apport_solaire_ballon(12) > solaire20))
    End Sub

    <Fact>
    Public Sub Deck_Porte66ConstantesDeLEtude()
        EtudeTests.NouvelleEtude()
        Executer(Sub()
                     ' Index 17 in the station list appears in the deck as CITY = 18, because the
                     ' combo index is offset by one.
                     Principal.StationMeteo.SelectedIndex = 17
                     Principal.NbLogement3.Text = "9"
                 End Sub)
        Assert.Empty(Cliquer(Principal.CalculTRNSYS))
        Dim lignes = File.ReadAllLines(Path.Combine(Dossier, "Calcul", "CESCI.dck"))
        ' The block must be exactly 66 lines, each an assignment, followed by END at debut + 67.
        ' The Contains checks match whole lines, including the trailing comments.
        Dim debut = Array.IndexOf(lignes, "CONSTANT 66")
        Dim constantes = lignes.Skip(debut + 1).Take(66).ToList()
        Assert.All(constantes, Sub(l) Assert.Contains("=", l))
        Assert.Equal("END", lignes(debut + 67))
        Assert.Contains("CITY = 18", constantes)
        Assert.Contains("Latitude = 43.44", constantes)
        Assert.Contains("Surf = 46", constantes)
        Assert.Contains("NbF3 = 9", constantes)
        Assert.Contains("CESol_F1 = 1.6!W/K", constantes)
        Assert.Contains("Kech_F2 = 210*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO", constantes)
        Assert.Contains("TConsCombi =60", constantes)
        Assert.Contains("Meteo = 1 ! 0=Type54   1=Type9+Type 16", constantes)
    End Sub

    <Fact>
    Public Sub TestMatlabTrnsys_EcritLesDeuxMoteursDansResultatCsv()
        EtudeTests.NouvelleEtude()
        Assert.Empty(Cliquer(Principal.TestMatlabTRNSYS))
        ' Encoding.Default is the system ANSI code page, which must match what the program writes.
        Dim lignes = File.ReadAllLines(Path.Combine(Dossier, "Etudes", "resultat.csv"), Text.Encoding.Default)
        ' 15 lines: a line naming the engines, column titles, twelve months, and Total.
        Assert.Equal(15, lignes.Length)
        Assert.Equal(";Matlab;;;;;;;;;TRNSYS", lignes(0))
        Assert.StartsWith("Mois;Irradiation;Capteur;", lignes(1))
        Assert.StartsWith("Janvier;", lignes(2))
        Assert.StartsWith("Total;", lignes(14))
        For Each ligne In lignes.Skip(2)
            Dim champs = ligne.Split(";"c)
            ' 19 fields: the month, then nine Matlab columns from index 1 and nine TRNSYS columns
            ' from index 10, so fields 1 and 10 are the two irradiations.
            Assert.Equal(19, champs.Length)
            ' The two engines share one balance: their yearly irradiations agree within rounding.
            Assert.InRange(CInt(champs(1)) - CInt(champs(10)), -1, 1)
        Next

        ' A weather file of the user's is what the engines read, from either button.
        Dim bon = MeteoTests.EcrireMeteo("bon.txt")
        Dim meteo = Path.Combine(Dossier, "Calcul", "meteo.txt")
        Dialogues(Sub()
                      Principal.InfoGene.SelectedIndex = 0
                      Ecran.Cliquer(Principal.RadioButton_DonneesClimatiques_Fichier)
                      Ecran.Cliquer(Principal.Button_SelectionnerFichierClimatique)
                  End Sub, dialogue:=Sub(f) ChoisirFichier(f, bon))
        For Each bouton In {Principal.TestMatlabTRNSYS, Principal.CalculTRNSYS}
            ' Emptying meteo.txt first means the match below can only come from this button
            ' copying the user's file there.
            File.WriteAllText(meteo, "")
            Assert.Empty(Cliquer(bouton))
            Assert.Equal(File.ReadAllText(bon), File.ReadAllText(meteo))
        Next
    End Sub

End Class
