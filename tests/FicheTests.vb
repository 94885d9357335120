Imports System.Xml.Serialization

''' <summary>The results sheet (AffichageResultats), its menu, and the XML export.</summary>
Public Class FicheTests

    ''' <summary>
    ''' Builds a fresh study named nom with six type-2 dwellings and runs the calculation. The test
    ''' stops here if CalculMatlab returns any message, so each caller starts from computed results.
    ''' </summary>
    Private Shared Sub EtudeCalculee(ByVal nom As String)
        EtudeTests.NouvelleEtude()
        Executer(Sub()
                     Principal.NomProjet.Text = nom
                     Principal.NbLogement2.Text = "6"
                 End Sub)
        Assert.Empty(CalculTests.CalculMatlab())
    End Sub

    <Fact>
    Public Sub Rapports_RefusentUneEtudeNonSauvegardee_PuisMontrentLaFiche()
        EtudeCalculee("Fiche Tilleuls")
        ' Both report buttons refuse a study that has not been saved yet, and each shows the same
        ' message. This is why the save on the next step must come before the sheet can open.
        Assert.Equal({"Enregistrer au préalable l'étude", "Enregistrer au préalable l'étude"},
                     Dialogues(Sub()
                                   Principal.AffichageRapport.PerformClick()
                                   Principal.AffichageRapport2.PerformClick()
                               End Sub))
        Executer(Sub() Principal.SauvegarderToolStripMenuItem.PerformClick())

        Dim vu As New Dictionary(Of String, String)
        ' The callback reads the sheet while it is shown and stores the values in vu. They are
        ' checked later, inside Executer, against Principal's own controls.
        Dim messages = Dialogues(Sub() Principal.AffichageRapport.PerformClick(),
                                 dialogue:=Sub(f)
                                               Dim fiche = DirectCast(f, Evredex.AffichageResultats)
                                               vu("nom") = fiche.NomProjet.Text
                                               vu("station") = fiche.StationMeteo.Text
                                               vu("logements2") = fiche.NbLogement2.Text
                                               vu("ballon1") = fiche.Ballon1.Text & " " & fiche.VolBallon1.Text & " " & fiche.SurfEchApp1.Text & " " & fiche.PuissanceResist1.Text
                                               vu("capteur") = fiche.NomCapteur.Text & " " & fiche.SEntreeTotale.Text
                                               ' Takes row 2 of the monthly grid and row 0 of the
                                               ' annual grid, seven columns each. The cells are
                                               ' joined with spaces so that one string comparison
                                               ' covers every cell.
                                               vu("mars") = String.Join(" ", Enumerable.Range(0, 7).Select(Function(c) fiche.DataGridResultatsMensuels.Rows(2).Cells(c).Value))
                                               vu("annee") = String.Join(" ", Enumerable.Range(0, 7).Select(Function(c) fiche.DataGridResultatsAnnuels.Rows(0).Cells(c).Value))
                                               vu("points") = CStr(fiche.ChartCapteur.Series(0).Points.Count)
                                               vu("co2") = fiche.LabelCO2evite.Text
                                               vu("noyau") = fiche.NoyauCalcul.Text
                                               ' Image and Quit are queued with BeginInvoke so they
                                               ' run on the sheet's thread after this callback
                                               ' returns. Image writes the WMF whose path is the
                                               ' only message collected, and Quit closes the sheet
                                               ' so Dialogues can finish.
                                               fiche.BeginInvoke(Sub()
                                                                     fiche.Image.PerformClick()
                                                                     fiche.QuitterToolStripMenuItem1.PerformClick()
                                                                 End Sub)
                                           End Sub)
        ' Runs on the UI thread because the expected grid rows and CO2 label are read from
        ' Principal's controls, not from stored values.
        Executer(Sub()
                     Assert.Equal("Fiche Tilleuls", vu("nom"))
                     Assert.Equal("Chambery", vu("station"))
                     Assert.Equal("6", vu("logements2"))
                     Assert.Equal("Générique : Ballon 200 l appoint hydraulique 0.2 0.8 Absente", vu("ballon1"))
                     ' 46 is 20 × 2.3 m², the same count that gives 50 m² with the 2.5 m²
                     ' collector in InstallationTests.
                     Assert.Equal("Générique : Capteur plan 2,3 m² 46", vu("capteur"))
                     Assert.Equal(String.Join(" ", Enumerable.Range(0, 7).Select(Function(c) Principal.DataGridResultatsMensuels.Rows(2).Cells(c).Value)), vu("mars"))
                     Assert.Equal(String.Join(" ", Enumerable.Range(0, 7).Select(Function(c) Principal.DataGridResultatsAnnuels.Rows(0).Cells(c).Value)), vu("annee"))
                     Assert.Equal("12", vu("points"))
                     Assert.Equal(Principal.LabelCO2evite.Text, vu("co2"))
                     Assert.Equal("Noyau de calcul : MATLAB", vu("noyau"))
                 End Sub)
        ' The exported picture goes to Etudes under the study name with the _Fiche.wmf suffix, and
        ' the file must not be empty.
        Assert.Equal({"Nom de fichier : " & Path.Combine(Dossier, "Etudes", "Fiche Tilleuls_Fiche.wmf")}, messages)
        Assert.True(New FileInfo(Path.Combine(Dossier, "Etudes", "Fiche Tilleuls_Fiche.wmf")).Length > 0)
        Dim ouverte = False
        ' The second report button opens the same sheet for the saved study. ouverte records that
        ' the sheet showed this study's name before Quit closes it.
        Dialogues(Sub() Principal.AffichageRapport2.PerformClick(),
                  dialogue:=Sub(f)
                                ouverte = DirectCast(f, Evredex.AffichageResultats).NomProjet.Text = "Fiche Tilleuls"
                                f.BeginInvoke(Sub() DirectCast(f, Evredex.AffichageResultats).QuitterToolStripMenuItem1.PerformClick())
                            End Sub)
        Assert.True(ouverte)
    End Sub

    <Fact>
    Public Sub Export_EcritLEtudeEtSesResultats()
        EtudeCalculee("Export Lilas")
        Executer(Sub() Principal.SauvegarderToolStripMenuItem.PerformClick())
        ' The export also needs the saved study. It writes Etudes/<name>_Projet.xml and reports
        ' that path as its one message.
        Assert.Equal({"Nom de fichier : " & Path.Combine(Dossier, "Etudes", "Export Lilas_Projet.xml")}, Dialogues(Sub() Principal.ExportResultat.PerformClick()))
        Dim relu As Evredex.ProjectResultat
        Using lecteur As New StreamReader(Path.Combine(Dossier, "Etudes", "Export Lilas_Projet.xml"))
            ' Reading the file back with XmlSerializer checks that the export round-trips: study
            ' inputs and computed results must equal what Principal holds.
            relu = DirectCast(New XmlSerializer(GetType(Evredex.ProjectResultat)).Deserialize(lecteur), Evredex.ProjectResultat)
        End Using
        Executer(Sub()
                     Assert.Equal("Export Lilas", relu.Project.InfoGen.Nom)
                     Assert.Equal(6, relu.Project.Building.NbLogement2)
                     Assert.Equal(Principal.Resultat.irr, relu.Resultat.irr)
                     Assert.Equal(Principal.Resultat.EnergieSolaireUtile, relu.Resultat.EnergieSolaireUtile)
                 End Sub)
    End Sub

End Class
