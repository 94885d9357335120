''' <summary>The Fichier and ? menus and the Informations générales tab, as a user runs them.</summary>
Public Class EtudeTests

    ''' <summary>
    ''' Clicks the New Project menu on the program thread so a test starts from the default study;
    ''' CalculTests uses it too.
    ''' </summary>
    Public Shared Sub NouvelleEtude()
        Executer(Sub() Principal.NouveauProjetToolStripMenuItem1.PerformClick())
    End Sub

    <Fact>
    Public Sub NouveauProjet_RemetLesValeursParDefautEtEffaceLesResultats()
        NouvelleEtude()
        Executer(Sub()
                     Principal.NombreCapteur.Text = "35"
                     Principal.Ville.Text = "Annecy"
                     Principal.TypeLogement2.SelectedIndex = 0
                     Principal.DataGridResultatsMensuels.Rows(3).Cells(2).Value = "123"
                     Principal.ExportResultat.Enabled = True
                     Principal.AffichageRapport.Enabled = True
                     Principal.AffichageRapport2.Enabled = True
                     ' Fields, a result cell and the report and export buttons are changed first,
                     ' then New Project is clicked in the same step, so the asserts see the reset
                     ' at once: collector count in both field and Project, town, second dwelling
                     ' type and count, grid cell, file name and disabled buttons.
                     Principal.NouveauProjetToolStripMenuItem1.PerformClick()

                     Assert.Equal("20", Principal.NombreCapteur.Text)
                     Assert.Equal(20, Principal.Project.Collector.Nombre)
                     Assert.Equal("", Principal.Ville.Text)
                     Assert.Equal("Type 3", Principal.TypeLogement2.Text)
                     Assert.Equal("4", Principal.NbLogement2.Text)
                     Assert.Equal("", Principal.DataGridResultatsMensuels.Rows(3).Cells(2).Value)
                     Assert.Equal("", Principal.FileNameProject)
                     Assert.False(Principal.ExportResultat.Enabled Or Principal.AffichageRapport.Enabled Or Principal.AffichageRapport2.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Sauvegarder_PuisOuvrir_RendLaMemeEtude()
        NouvelleEtude()
        Dim nomme = Path.Combine(Dossier, "Etudes", "Residence des Tilleuls.cesci")
        Dim sous = Path.Combine(Dossier, "Etudes", "tilleuls-bis.cesci")
        ' An unnamed study whose save dialog is cancelled is not saved.
        For Each menu In {Principal.SauvegarderToolStripMenuItem, Principal.SauvergarderSousToolStripMenuItem1}
            ' Each save menu opens a file dialog on an unnamed study; the dialogue callback clicks
            ' Cancel, and no message box may follow, so the returned list is empty.
            Assert.Empty(Dialogues(Sub() menu.PerformClick(), dialogue:=Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()))
        Next
        Executer(Sub() Assert.Equal("", Principal.FileNameProject))
        Executer(Sub()
                     Principal.NomProjet.Text = "Residence des Tilleuls"
                     Principal.Ville.Text = "Chambery"
                     Principal.StationMeteo.SelectedIndex = 17
                     Principal.NbLogement1.Text = "6"
                     Principal.ComboBallon2.SelectedIndex = 1
                     Principal.ComboNomCapteur.SelectedIndex = 2
                     Principal.Slope.Text = "30"
                     ' Saving now writes Etudes/Residence des Tilleuls.cesci, the file named after
                     ' NomProjet that the next two asserts look for.
                     Principal.SauvegarderToolStripMenuItem.PerformClick()
                 End Sub)
        Assert.True(File.Exists(nomme))
        Assert.Contains("<Nom>Residence des Tilleuls</Nom>", File.ReadAllText(nomme))

        ' Save As is answered through ChoisirFichier with a second path, so the same study is
        ' written again as tilleuls-bis.cesci.
        Dialogues(Sub() Principal.SauvergarderSousToolStripMenuItem1.PerformClick(), dialogue:=Sub(f) ChoisirFichier(f, sous))
        Assert.True(File.Exists(sous))

        NouvelleEtude()
        ' After a reset, the study is reopened from the Save As copy; FileNameProject must then
        ' point to that copy and every field edited above must come back.
        Dialogues(Sub() Principal.OuvrirUnProjetToolStripMenuItem.PerformClick(), dialogue:=Sub(f) ChoisirFichier(f, sous))
        Executer(Sub()
                     Assert.Equal(sous, Principal.FileNameProject)
                     Assert.Equal("Residence des Tilleuls", Principal.NomProjet.Text)
                     Assert.Equal("Chambery", Principal.Ville.Text)
                     ' Index 17 was saved and returns as Marseille; CaracAppoint2 and Eta0 were
                     ' never typed but follow from the tank and collector chosen by index.
                     Assert.Equal("Marseille", Principal.StationMeteo.Text)
                     Assert.Equal("6", Principal.NbLogement1.Text)
                     Assert.Equal(1, Principal.ComboBallon2.SelectedIndex)
                     Assert.Equal("1000", Principal.CaracAppoint2.Text)
                     Assert.Equal(2, Principal.ComboNomCapteur.SelectedIndex)
                     Assert.Equal("0.64", Principal.Eta0.Text)
                     Assert.Equal("30", Principal.Slope.Text)
                 End Sub)
    End Sub

    <Theory>
    <InlineData("menu")>
    <InlineData("fenetre")>
    Public Sub Quitter_EnregistreLEtudeModifieeVideCalculEtTermine(ByVal comment As String)
        ' Runs the test program itself as a separate mono process with menu or fenetre as
        ' argument; its first output line is read as the folder it worked in, and it must exit
        ' with code 0 within 60 seconds.
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Evredex.Tests.exe") & """ " & comment) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim dossierQuitte = p.StandardOutput.ReadLine()
        Assert.True(p.WaitForExit(60000))
        Assert.Equal(0, p.ExitCode)
        ' The child's study must have been saved as Etudes/quitte.cesci, and Calcul must hold
        ' nothing but cesci_m.exe, so quitting left none of the calculation files behind.
        Assert.Contains("<Nom>Quitte</Nom>", File.ReadAllText(Path.Combine(dossierQuitte, "Etudes", "quitte.cesci")))
        Assert.Equal({"cesci_m.exe"}, Directory.GetFiles(Path.Combine(dossierQuitte, "Calcul")).Select(AddressOf Path.GetFileName))
    End Sub

    <Fact>
    Public Sub APropos_MontreLeTitreEtLaVersion()
        Dim vu As String = Nothing
        ' The About dialog goes to the dialogue callback, which reads its title and version labels
        ' before clicking OK, so no message text is collected.
        Dialogues(Sub() Principal.AProposDe_ToolStripMenuItem.PerformClick(),
                  dialogue:=Sub(f)
                                Dim a = DirectCast(f, Evredex.Apropos)
                                vu = a.LabelTitre.Text & " " & a.LabelVersion.Text
                                a.OKButton.PerformClick()
                            End Sub)
        Assert.Equal("Evredex Version 1.0.0.0", vu)
    End Sub

    <Fact>
    Public Sub Aide_SansFichierChm_DitQuIlManque()
        Executer(Sub()
                     ' Every help icon, the web search one included, must be 25 by 25 pixels.
                     For Each picto In {Principal.Help_DonneesGeo_Picto, Principal.Help_Batiment_Picto, Principal.Help_TempConsigne_Picto,
                                        Principal.Help_Appartement1_Picto, Principal.Help_CapteursSolaires_Picto, Principal.Help_Matlab_Picto,
                                        Principal.Help_Rapport_Picto, Principal.Help_Picto_Bilan, Principal.Help_Picto_Environnement, Principal.RechercheWeb_picto}
                         Assert.Equal(New Drawing.Size(25, 25), picto.Size)
                     Next
                 End Sub)
        ' One menu click and two icon clicks each raise one message box, so three texts are
        ' collected, all saying the help file is missing.
        Dim messages = Dialogues(Sub()
                                     Principal.AfficherLaideToolStripMenuItem.PerformClick()
                                     Cliquer(Principal.Help_Batiment_Picto)
                                     Cliquer(Principal.Help_Picto_Environnement)
                                 End Sub)
        Assert.Equal(3, messages.Count)
        Assert.All(messages, Sub(m) Assert.Equal("Le fichier d'aide n'a pas été trouvé.", m))
    End Sub

    <Fact>
    Public Sub InformationsGenerales_VontDansLEtude()
        NouvelleEtude()
        Executer(Sub()
                     Dim info = Principal.Project.InfoGen
                     ' Each tuple pairs a text box, a value to type and a reader of the matching
                     ' InfoGen field; typing alone, without any validation event, must already
                     ' update the study.
                     For Each champ In {Tuple.Create(Of TextBox, String, Func(Of String))(Principal.NomProjet, "Les Lilas", Function() info.Nom),
                                        Tuple.Create(Of TextBox, String, Func(Of String))(Principal.Adresse1, "3 rue des Lilas", Function() info.Adresse1),
                                        Tuple.Create(Of TextBox, String, Func(Of String))(Principal.Adresse2, "Bâtiment B", Function() info.Adresse2),
                                        Tuple.Create(Of TextBox, String, Func(Of String))(Principal.Ville, "Annecy", Function() info.Ville),
                                        Tuple.Create(Of TextBox, String, Func(Of String))(Principal.MaitreOuvrage, "OPH 74", Function() info.MaitreOuvrage),
                                        Tuple.Create(Of TextBox, String, Func(Of String))(Principal.EtudeRealiseePar, "Bureau d'études", Function() info.EtudeRealiseePar)}
                         champ.Item1.Text = champ.Item2
                         Assert.Equal(Of String)(champ.Item2, champ.Item3.Invoke())
                     Next
                     ' The date picker works the same way: setting its Value must update
                     ' DateProjet.
                     Principal.DateTime.Value = New Date(2013, 3, 4)
                     Assert.Equal(New Date(2013, 3, 4), info.DateProjet)
                 End Sub)
    End Sub

    <Fact>
    Public Sub StationDeLaBibliotheque_DevientLeClimatDeLEtude()
        NouvelleEtude()
        Executer(Sub()
                     Assert.Equal(25, Principal.StationMeteo.Items.Count)
                     ' Selecting index 17 must fill the study's Meteo with that station's id,
                     ' name, latitude and weather file name.
                     Principal.StationMeteo.SelectedIndex = 17

                     Assert.Equal(17, Principal.Project.Meteo.IdStation)
                     Assert.Equal("Marseille", Principal.Project.Meteo.Station)
                     Assert.Equal(43.44F, Principal.Project.Meteo.Latitude)
                     Assert.Equal("Marseille-18-mtgn.txt", Principal.Project.Meteo.fichier)
                 End Sub)
    End Sub

End Class
