''' <summary>
''' The Gestion Matériels tab: the collector and tank catalogues. Each test works on copies of the
''' catalogues in a folder of its own, then points the program back at Data/ and reloads it.
''' </summary>
Public Class GestionTests

    ''' <summary>
    ''' Copies every file of Data into a folder with a fresh GUID name (format N, without hyphens),
    ''' so saved edits never touch the shared catalogues or another test's copy. Selecting the
    ''' Matériel tab and then the wanted sub-tab brings up the catalogue editor on the copy. Returns
    ''' the folder so the test can read the XML it saves.
    ''' </summary>
    Private Shared Function Catalogues(ByVal onglet As TabPage) As String
        Dim propre = Path.Combine(Dossier, "Catalogues-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(propre)
        For Each fichier In Directory.GetFiles(Path.Combine(Dossier, "Data"))
            File.Copy(fichier, Path.Combine(propre, Path.GetFileName(fichier)))
        Next
        Dialogues(Sub()
                      ' Directory_Data is always set ending in a directory separator, both here
                      ' and in RetourADonnees.
                      Principal.Directory_Data = propre & Path.DirectorySeparatorChar
                      Principal.InfoGene.SelectedTab = Principal.TabPage_Matériel
                      Principal.TabBallons.SelectedTab = onglet
                  End Sub)
        Return propre
    End Function

    ''' <summary>
    ''' Points Directory_Data back at Dossier/Data, then leaves Matériel for Config. Selecting
    ''' Matériel first guarantees a change away from it even if Config was already shown, so the
    ''' original catalogues reload into the dwelling tabs.
    ''' </summary>
    Private Shared Sub RetourADonnees()
        Dialogues(Sub()
                      Principal.Directory_Data = Path.Combine(Dossier, "Data") & Path.DirectorySeparatorChar
                      Principal.InfoGene.SelectedTab = Principal.TabPage_Matériel
                      Principal.InfoGene.SelectedTab = Principal.TabPage_Config
                  End Sub)
    End Sub

    <Fact>
    Public Sub Capteurs_AfficherCourbeEnregistrerEtNouveau()
        ' Catalogues runs before the Try, and RetourADonnees runs in Finally, so a failing
        ' assertion still restores the shared data folder for later tests.
        Dim propre = Catalogues(Principal.TabCapteurs)
        Try
            Executer(Sub()
                         ' Collector 1 of the catalogue is the 2.5 m² plan collector with eta0
                         ' 0.77.
                         Principal.ComboCapteur.SelectedIndex = 1
                         Assert.Equal("Capteur plan 2,5 m²", Principal.TextModele.Text)
                         Assert.Equal("0.77", Principal.TextEta0.Text)
                         Dim courbe = Principal.GraphRendementCapteur.Series(0).Points
                         ' The curve has 50 points. 1925 is 0.77 × 2.5 m² × 1000, and point 5 lies
                         ' at x = 0.05, so x steps by 0.01 and the last point sits at x = 0.49,
                         ' where the curve must read 0.
                         Assert.Equal(50, courbe.Count)
                         ' (eta0 - a1·x - a2·1000·x²)·SE·1000: 1925 W at x = 0, 1393.75 W at x = 0.05.
                         Assert.Equal(1925, courbe(0).YValue, 1)
                         Assert.Equal(1393.75, courbe(5).YValue, 1)
                         Assert.Equal(0, courbe(49).YValue)
                         ' The Keymark and Performance radios swap the browser and the curve, so
                         ' exactly one of the two is visible at a time.
                         Principal.RadioButtonKeymark.Checked = True
                         Assert.True(Principal.WebBrowserCapteur.Visible)
                         Assert.False(Principal.GraphRendementCapteur.Visible)
                         Principal.RadioButtonPerformance.Checked = True
                         Assert.False(Principal.WebBrowserCapteur.Visible)
                         Assert.True(Principal.GraphRendementCapteur.Visible)

                         ' Eta0 above 0.9 and SE above 15 are refused. The accepted 0.75 is what
                         ' the save below must write to Capteurs.xml.
                         Refuser(Principal.TextEta0, "0.95", "inférieure à 0.9.")
                         Refuser(Principal.TextSE, "16", "inférieure à 15.")
                         Principal.TextEta0.Text = "0.75"
                         Assert.True(Valider(Principal.TextEta0))
                     End Sub)

            ' Ballons.xml is read before any collector save, to prove at the end that collector
            ' edits leave the tank catalogue text unchanged.
            Dim ballons = File.ReadAllText(Path.Combine(propre, "Ballons.xml"))
            ' Saving over an existing collector asks for confirmation, and answering Yes writes
            ' the file.
            Assert.Equal({"Etes-vous sûr d'enregistrer les modifications du capteur existant ?"}, Dialogues(Sub() Principal.EnregistreCapteur.PerformClick(), DialogResult.Yes))
            Assert.Contains("<eta0_SE>0.75</eta0_SE>", File.ReadAllText(Path.Combine(propre, "Capteurs.xml")))
            ' Saved: choosing another collector does not ask again.
            Assert.Empty(Dialogues(Sub() Principal.ComboCapteur.SelectedIndex = 0))
            ' Edits saved on choosing another collector go to the one they were made on.
            Dialogues(Sub()
                          ' The rename is made on collector 0, and Yes is given on switching to
                          ' collector 1. The check below shows Capteurs(0) took the new name while
                          ' Capteurs(1) kept its own.
                          Principal.TextModele.Text = "Capteur plan modifié"
                          Principal.ComboCapteur.SelectedIndex = 1
                      End Sub, DialogResult.Yes)
            Executer(Sub() Assert.Equal({"Capteur plan modifié", "Capteur plan 2,5 m²"}, {Principal.Capteurs(0).NomProduit, Principal.Capteurs(1).NomProduit}))

            Dialogues(Sub()
                          ' Starting from collector 2 with a new name and surface, saving as new
                          ' appends a fourth collector. It is selected at index 3, listed with the
                          ' Générique prefix in ComboNomCapteur, and Capteurs.xml then holds four
                          ' elements.
                          Principal.ComboCapteur.SelectedIndex = 2
                          Principal.TextModele.Text = "Tubes 3 m²"
                          Principal.TextSE.Text = "3"
                          Principal.EnregistreNouveauCapteur.PerformClick()
                      End Sub)
            Executer(Sub()
                         Assert.Equal(4, Principal.Capteurs.Count)
                         Assert.Equal(3, Principal.ComboCapteur.SelectedIndex)
                         Assert.Equal("Générique : Tubes 3 m²", Principal.ComboNomCapteur.Items(3))
                         Assert.Equal("3", Principal.TextSE.Text)
                     End Sub)
            Assert.Equal(4, XDocument.Load(Path.Combine(propre, "Capteurs.xml")).Root.Elements().Count())
            Assert.Equal(ballons, File.ReadAllText(Path.Combine(propre, "Ballons.xml")))
        Finally
            RetourADonnees()
        End Try
        ' Back on Data, the catalogue holds its three original collectors again, so the added one
        ' lived only in the copy.
        Executer(Sub() Assert.Equal(3, Principal.Capteurs.Count))
    End Sub

    <Fact>
    Public Sub Ballons_ConversionsAppointEnregistrerEtNouveau()
        Dim propre = Catalogues(Principal.TabBallonStockage)
        Try
            Executer(Sub()
                         ' Tank 1 uses electric backup at 1000 W, so the resistor field is enabled
                         ' and the backup exchanger UA is not.
                         Principal.ComboBallon.SelectedIndex = 1
                         Assert.True(Principal.Radio_AppointElec.Checked)
                         Assert.Equal("1000", Principal.TextBox_PRElec.Text)
                         Assert.True(Principal.TextBox_PRElec.Enabled)
                         Assert.False(Principal.TextEchApp_UA.Enabled)

                         ' UA, CE = 1.08 × UA and CR = 24 × UA / V(l), each from the chosen form.
                         Principal.TextVolume.Text = "0.2"
                         ' With V = 0.2 taken as 200 l, UA 2.5 gives CE 2.7 and CR 24 × 2.5 / 200
                         ' = 0.3. CR 0.36 gives UA 0.36 × 200 / 24 = 3 and CE 3.24. CE 5.4 gives
                         ' UA 5 and CR 24 × 5 / 200 = 0.6.
                         Principal.RadioPertes_UA.Checked = True
                         Principal.TextPertes_UA.Text = "2.5"
                         Assert.Equal({"2.7", "0.3"}, {Principal.TextPertes_CE.Text, Principal.TextPertes_CR.Text})
                         Principal.RadioPertes_CR.Checked = True
                         Principal.TextPertes_CR.Text = "0.36"
                         Assert.Equal({"3", "3.24"}, {Principal.TextPertes_UA.Text, Principal.TextPertes_CE.Text})
                         Principal.RadioPertes_CE.Checked = True
                         Principal.TextPertes_CE.Text = "5.4"
                         Assert.Equal({"5", "0.6"}, {Principal.TextPertes_UA.Text, Principal.TextPertes_CR.Text})
                         Principal.TextDiametre.Text = "0.5"
                         ' The theoretical form derives UA from diameter and insulation, so UA
                         ' becomes read-only and the insulation fields become editable.
                         Principal.RadioPertes_Theo.Checked = True
                         Assert.True(Principal.TextPertes_EpIso.Enabled AndAlso Not Principal.TextPertes_UA.Enabled)
                         Principal.TextPertes_LambdaIso.Text = "0.04"
                         Principal.TextPertes_EpIso.Text = "0.05"
                         Assert.Equal({"1.99", "2.15", "0.23"}, {Principal.TextPertes_UA.Text, Principal.TextPertes_CE.Text, Principal.TextPertes_CR.Text})
                         ' At the same volume, a 0.4 m diameter gives UA 2.25 against 1.99 at 0.5
                         ' m, with CE = 1.08 × 2.25 = 2.43 and CR = 24 × 2.25 / 200 = 0.27. The
                         ' diameter is then set back so the saved UA is 1.99.
                         Principal.TextDiametre.Text = "0.4"
                         Assert.Equal({"2.25", "2.43", "0.27"}, {Principal.TextPertes_UA.Text, Principal.TextPertes_CE.Text, Principal.TextPertes_CR.Text})
                         Principal.TextDiametre.Text = "0.5"

                         ' Exchanger: 350 W/K per m².
                         Principal.RadioEchSol_Surf.Checked = True
                         Principal.TextEchSol_Surf.Text = "1.5"
                         ' 1.5 m² × 350 = 525, and the other way 700 / 350 = 2.
                         Assert.Equal("525", Principal.TextEchSol_UA.Text)
                         Principal.RadioEchSol_UA.Checked = True
                         Principal.TextEchSol_UA.Text = "700"
                         Assert.Equal("2", Principal.TextEchSol_Surf.Text)

                         ' Heat-pump backup enables its height field and disables the resistor
                         ' power. Hydraulic backup with the surface form enables the exchanger
                         ' surface and heights instead.
                         Principal.Radio_AppointPAC.Checked = True
                         Assert.True(Principal.TextBox_HPAC_Bas.Enabled AndAlso Not Principal.TextBox_PRElec.Enabled)
                         Principal.Radio_AppointHydrau.Checked = True
                         Principal.RadioEchApp_Surf.Checked = True
                         Assert.True(Principal.TextEchApp_Surf.Enabled AndAlso Principal.TextEchApp_HApp.Enabled AndAlso Not Principal.TextBox_HPAC_Bas.Enabled)
                         Principal.TextEchApp_Surf.Text = "0.9"
                         ' 0.9 m² × 350 = 315, the same rate as the solar exchanger.
                         Assert.Equal("315", Principal.TextEchApp_UA.Text)
                         Principal.TextEchApp_HApp.Text = "0.7"
                         Principal.TextEchApp_HEchApp.Text = "0.75"

                         Refuser(Principal.TextHauteur, "1001", "inférieure à 1000.")
                         Refuser(Principal.TextEchSol_HR, "1.5", "inférieure à 1.")
                         Principal.TextModeleBallon.Text = "Ballon 200 l converti"
                     End Sub)

            ' Saving over tank 1 rewrites the second element of Ballons.xml. Expected values:
            ' Pertes_Type 3 after the theoretical form, UA 1.99 from the restored diameter,
            ' Type_Appoint 0 with hydraulic backup, the 315 exchanger UA, and -1 in P_Relec after
            ' leaving electric backup.
            Assert.Equal({"Etes-vous sûr d'enregistrer les modifications du ballon existant ?"}, Dialogues(Sub() Principal.EnregistreBallon.PerformClick(), DialogResult.Yes))
            Dim enregistre = XDocument.Load(Path.Combine(propre, "Ballons.xml")).Root.Elements().ElementAt(1)
            Assert.Equal("Ballon 200 l converti", enregistre.Element("NomBallon").Value)
            Assert.Equal({"3", "1.99", "0", "315", "-1"}, {"Pertes_Type", "Pertes_UA", "Type_Appoint", "EchApp_UA", "P_Relec"}.Select(Function(n) enregistre.Element(n).Value))

            Dialogues(Sub()
                          ' Saving as new appends a fifth tank, selected at index 4 and added to
                          ' the dwelling combos with the Générique prefix. The XML then holds five
                          ' elements.
                          Principal.TextModeleBallon.Text = "Ballon 200 l neuf"
                          Principal.EnregistreNouveauBallon.PerformClick()
                      End Sub)
            Executer(Sub()
                         Assert.Equal(5, Principal.Ballons.Count)
                         Assert.Equal(4, Principal.ComboBallon.SelectedIndex)
                         Assert.Equal("Générique : Ballon 200 l neuf", Principal.ComboBallon4.Items(4))
                     End Sub)
            Assert.Equal(5, XDocument.Load(Path.Combine(propre, "Ballons.xml")).Root.Elements().Count())

            ' Leaving the tab reloads the catalogue into the dwelling tabs.
            Dialogues(Sub() Principal.InfoGene.SelectedTab = Principal.TabPage_Config)
            ' ComboBallon2 shows the converted tank's name only once Config is selected, matching
            ' the reload on leaving the tab.
            Executer(Sub() Assert.Equal("Générique : Ballon 200 l converti", Principal.ComboBallon2.Items(1)))
            ' Edits saved on choosing another tank go to the one they were made on.
            Dialogues(Sub()
                          Principal.InfoGene.SelectedTab = Principal.TabPage_Matériel
                          Principal.TextModeleBallon.Text = "Ballon 200 l renommé"
                          Principal.ComboBallon.SelectedIndex = 4
                      End Sub, DialogResult.Yes)
            Executer(Sub() Assert.Equal({"Ballon 200 l renommé", "Ballon 200 l neuf"}, {Principal.Ballons(0).NomBallon, Principal.Ballons(4).NomBallon}))
        Finally
            RetourADonnees()
        End Try
        ' After RetourADonnees, ComboBallon1 lists the four original tanks, not the five of the
        ' copy.
        Executer(Sub() Assert.Equal(4, Principal.ComboBallon1.Items.Count))
    End Sub

End Class
