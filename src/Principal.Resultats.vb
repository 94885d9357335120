' Runs the solar calculations and shows their results on the main form. The project is written to
' XML, a weather file is placed beside it, the cesci_m.exe kernel is launched and polled for
' progress, and the monthly figures fill two grids and two charts. A second path runs that kernel
' and the executable named in My.Settings.TRNSYS_Exe on the same study, then writes both sets of
' monthly figures side by side into a semicolon-separated file. The rest manages the collector
' list: it shows one collector's data and efficiency curve, overwrites or appends entries,
' rewrites Capteurs.xml, and validates the surface inputs. Result arrays use index 0 to 11 for
' months and 12 for the year, and fields such as Project, Resultat, CapteurAffiche and
' ChangeCapteur carry state between the handlers.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text


Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Chargement et sauvegarde d'une étude"

#Region "Résultats et affichage des résultats"

    '**************************************************************************************************
    ' Effacement des résultats
    '**************************************************************************************************
    Private Sub Effacage_resultats()

        ' Only the first series of each chart is used; it is cleared here and refilled with twelve
        ' points in Affichage_resultats.
        Me.ChartCapteur.Series(0).Points.Clear()
        Me.ChartECS.Series(0).Points.Clear()
        Me.LabelCO2evite.Text = ""

        Dim i, j As Integer
        ' Seven columns by twelve month rows in the monthly grid, plus the single row of the
        ' annual grid; both grids must already hold those rows or the Rows indexer throws.
        For j = 0 To 6
            For i = 0 To 11
                DataGridResultatsMensuels.Rows(i).Cells(j).Value = ""
            Next
            DataGridResultatsAnnuels.Rows(0).Cells(j).Value = ""
        Next
        ' Update repaints each control at once; Matlab_Generation_Click calls this routine and
        ' then blocks the UI thread while the kernel runs, so without these calls the old results
        ' would stay on screen until the handler returns.
        Me.LabelCO2evite.Update()
        Me.DataGridResultatsAnnuels.Update()
        Me.DataGridResultatsMensuels.Update()
        Me.ChartCapteur.Update()
        Me.ChartECS.Update()

    End Sub

    '**************************************************************************************************
    ' Affichage des résultats
    '**************************************************************************************************
    Private Sub Affichage_resultats()

        Me.ChartCapteur.Series(0).Points.Clear()
        Me.ChartECS.Series(0).Points.Clear()
        Me.LabelCO2evite.Text = ""

        Dim i As Integer
        Dim value As Single
        ' Index 0 to 11 holds the months and index 12 the yearly total; each value is floored
        ' first and then made positive, so -3.4 becomes -4 and is shown as 4.
        For i = 0 To 11
            value = Decimal.Floor(Resultat.irr(i))
            If value < 0 Then
                value = -value
            End If
            DataGridResultatsMensuels.Rows(i).Cells(0).Value = Convert.ToString(value)
        Next
        value = Decimal.Floor(Resultat.irr(12))
        If value < 0 Then value = -value
        DataGridResultatsAnnuels.Rows(0).Cells(0).Value = Convert.ToString(value)

        For i = 0 To 11
            value = Decimal.Floor(Resultat.apport_solaire_ballon(i))
            If value < 0 Then
                value = -value
            End If
            DataGridResultatsMensuels.Rows(i).Cells(1).Value = Convert.ToString(value)
            ' The solar contribution to the tank also feeds the first chart, one point per month
            ' in month order.
            Me.ChartCapteur.Series(0).Points.AddY(Convert.ToSingle(value))
        Next
        value = Decimal.Floor(Resultat.apport_solaire_ballon(12))
        If value < 0 Then value = -value
        DataGridResultatsAnnuels.Rows(0).Cells(1).Value = Convert.ToString(value)

        For i = 0 To 11
            value = Decimal.Floor(Resultat.appoint_ballon(i))
            If value < 0 Then
                value = -value
            End If
            DataGridResultatsMensuels.Rows(i).Cells(2).Value = Convert.ToString(value)
        Next
        value = Decimal.Floor(Resultat.appoint_ballon(12))
        If value < 0 Then value = -value
        DataGridResultatsAnnuels.Rows(0).Cells(2).Value = Convert.ToString(value)

        For i = 0 To 11
            value = Decimal.Floor(Resultat.besoin_ECS_reel(i))
            If value < 0 Then
                value = -value
            End If
            DataGridResultatsMensuels.Rows(i).Cells(3).Value = Convert.ToString(value)
        Next
        value = Decimal.Floor(Resultat.besoin_ECS_reel(12))
        If value < 0 Then
            value = -value
        End If
        DataGridResultatsAnnuels.Rows(0).Cells(3).Value = Convert.ToString(value)

        For i = 0 To 11
            ' Real need as a whole percentage of the theoretical need: 800 over 1000 gives 80.
            value = Decimal.Floor((Resultat.besoin_ECS_reel(i) / Resultat.besoin_ECS_theo(i)) * 100)
            If value < 0 Then
                value = -value
            End If
            DataGridResultatsMensuels.Rows(i).Cells(4).Value = Convert.ToString(value)
        Next
        value = Decimal.Floor((Resultat.besoin_ECS_reel(12) / Resultat.besoin_ECS_theo(12)) * 100)
        If value < 0 Then
            value = -value
        End If
        DataGridResultatsAnnuels.Rows(0).Cells(4).Value = Convert.ToString(value)

        For i = 0 To 11
            ' Solar share of the energy put into the tank: 600 solar and 400 backup give
            ' 600/1000*100 = 60, which is also plotted on the second chart.
            value = Decimal.Floor((Resultat.apport_solaire_ballon(i) / (Resultat.apport_solaire_ballon(i) + Resultat.appoint_ballon(i))) * 100)
            If value < 0 Then
                value = -value
            End If
            DataGridResultatsMensuels.Rows(i).Cells(5).Value = Convert.ToString(value)
            Me.ChartECS.Series(0).Points.AddY(Convert.ToSingle(value))
        Next
        value = Decimal.Floor((Resultat.apport_solaire_ballon(12) / (Resultat.apport_solaire_ballon(12) + Resultat.appoint_ballon(12))) * 100)
        If value < 0 Then
            value = -value
        End If
        DataGridResultatsAnnuels.Rows(0).Cells(5).Value = Convert.ToString(value)

        For i = 0 To 11
            ' Unlike the other columns, this one is floored but keeps its sign.
            value = Decimal.Floor(Resultat.EnergieSolaireUtile(i))
            DataGridResultatsMensuels.Rows(i).Cells(6).Value = Convert.ToString(value)
        Next
        value = Decimal.Floor(Resultat.EnergieSolaireUtile(12))
        DataGridResultatsAnnuels.Rows(0).Cells(6).Value = Convert.ToString(value)

        Call CO2_evite()

        ' The report and export buttons are enabled only once the grids have been filled.
        Me.AffichageRapport.Enabled = True
        Me.AffichageRapport2.Enabled = True
        Me.ExportResultat.Enabled = True

    End Sub

    '**************************************************************************************************
    ' sauvegarde des résultats via matlab
    '**************************************************************************************************
    Private Sub Matlab_Generation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Matlab_Generation.Click


        Dim FichierMeteo, FileName_Output, NomRessource As String
        Dim nproc As New Process
        Dim srXML As StreamWriter
        Dim mySerializerProjet As XmlSerializer
        Dim myStreamReader_XML As StreamReader

        ' Change_Projet runs after the serializer is created but before Serialize, so anything it
        ' changes in Project is part of the written file.
        srXML = New StreamWriter(Directory_Calcul & "FichierMatlab.xml")   ' génération des données d'entrée matlab en XML
        mySerializerProjet = New XmlSerializer(Project.GetType)
        Call Change_Projet(sender, e)
        mySerializerProjet.Serialize(srXML, Project)
        srXML.Close()

        '****************************************
        'Effacement des résultats
        '****************************************
        Call Effacage_resultats()

        FichierMeteo = Directory_Calcul & "meteo.txt"
        ' Stations numbered below 1000 come from embedded resources, whose name is the file name
        ' minus its last four characters with hyphens turned into underscores, so "AB-CD.txt"
        ' gives "AB_CD"; higher numbers name a file on disk that is copied as it is.
        If Project.Meteo.IdStation < 1000 Then
            NomRessource = Project.Meteo.fichier.Remove(Project.Meteo.fichier.Length - 4, 4)
            NomRessource = NomRessource.Replace("-", "_")
            ' StreamWriter.Write(Object) writes the resource's ToString text, encoded in the
            ' system ANSI code page through Encoding.Default.
            Using outputfile As StreamWriter = New StreamWriter(FichierMeteo, False, Encoding.Default)
                outputfile.Write(My.Resources.ResourceManager.GetObject(NomRessource))
            End Using
        Else
            FileCopy(Project.Meteo.fichier, FichierMeteo)
        End If

        Dim progress As Integer

        ' When the executable is missing, only a message is shown, and the display call after this
        ' block still runs.
        If File.Exists(Directory_Calcul & "cesci_m.exe") Then

            ChargementNoyauCalcul.Visible = True
            ChargementNoyauCalcul.Text = "Chargement du noyau de calcul"
            ChargementNoyauCalcul.Update()

            ' The working directory is the folder where FichierMatlab.xml and meteo.txt were just
            ' written, so relative paths used by the kernel resolve there.
            nproc.StartInfo.WorkingDirectory = Directory_Calcul
            nproc.StartInfo.FileName = Directory_Calcul & "cesci_m.exe"
            nproc.Start()

            ProgressBar1.Value = 0

            ' Polls once a second on the UI thread, which stays blocked until the kernel exits;
            ' the explicit Update calls are what let the label and progress bar repaint in the
            ' meantime.
            Do While (nproc.HasExited <> True)
                Threading.Thread.Sleep(1000)


                FileName_Output = Directory_Calcul & "Avancement.xml"
                If File.Exists(FileName_Output) Then
                    ' The progress file is read from a copy so the kernel can keep rewriting the
                    ' original, and its root element is renamed to Avancement because
                    ' XmlSerializer expects the type name as the root element.
                    FileCopy(Directory_Calcul & "Avancement.xml", Directory_Calcul & "Avancement2.xml")
                    Call ChercherRemplacerFichierTexte(Directory_Calcul & "Avancement2.xml", Directory_Calcul & "Avancement3.xml", "root", "Avancement", Message)

                    FileName_Output = Directory_Calcul & "Avancement3.xml"

                    myStreamReader_XML = New StreamReader(FileName_Output)
                    mySerializerProjet = New XmlSerializer(Avancement.GetType)
                    Try
                        ' If the copy was caught half-written and does not parse, the empty Catch
                        ' keeps the previous Avancement, and the bar shows the last value that was
                        ' read.
                        Avancement = DirectCast(mySerializerProjet.Deserialize(myStreamReader_XML), Avancement)
                    Catch                                                                   ' Si bug à la lecture
                    Finally
                        myStreamReader_XML.Close()
                    End Try

                    ChargementNoyauCalcul.Text = "Calcul en cours"
                    ProgressBar1.Visible = True
                    progress = Avancement.avancement
                    ' Assigning a value outside the bar's Minimum to Maximum range raises
                    ' ArgumentOutOfRangeException.
                    ProgressBar1.Value = progress
                    ProgressBar1.Update()
                    ChargementNoyauCalcul.Update()

                End If

            Loop
            If nproc.HasExited = True Then
                ProgressBar1.Visible = False
                ChargementNoyauCalcul.Visible = False


            End If
        Else
            MessageBox.Show("Le fichier CESCI_M.EXE n'a pas été trouvé.", "Fin de la simulation")
        End If
        ' Runs whether or not the kernel executable was found.
        Call Affichage_resultats_MATLAB()

        NoyauCalcul = "MATLAB"
        Call EffaceFichiersInutiles()

    End Sub

    '**************************************************************************************************
    ' Affichage de la page 
    '**************************************************************************************************
    Private Sub AffichageRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffichageRapport.Click

        ' Reports need a saved study, so an empty FileNameProject stops here before the modal
        ' AffichageResultats dialog opens.
        If FileNameProject = "" Then
            MessageBox.Show("Enregistrer au préalable l'étude", "Etude non sauvegardée")
            Exit Sub
        End If
        AffichageResultats.ShowDialog()

    End Sub

    '**************************************************************************************************
    ' Affichage de la page 
    '**************************************************************************************************
    Private Sub AffichageRapport2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AffichageRapport2.Click

        ' Same check and same dialog as AffichageRapport_Click, for the second button.
        If FileNameProject = "" Then
            MessageBox.Show("Enregistrer au préalable l'étude", "Etude non sauvegardée")
            Exit Sub
        End If
        AffichageResultats.ShowDialog()

    End Sub

    '**************************************************************************************************
    ' Sauvegarde des résultats au format xml
    '**************************************************************************************************
    Private Sub ExportResultat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportResultat.Click

        Dim srXML As StreamWriter
        Dim mySerializer As XmlSerializer

        ' The last six characters of the study path are dropped and "_Projet.xml" is appended, so
        ' a 20-character path keeps its first 14; a path of six characters or fewer is kept whole.
        Dim nom As String = FileNameProject
        If nom.Length > 6 Then
            nom = nom.Remove(nom.Length - 6, 6)
        End If

        nom &= "_Projet.xml"

        ' StreamWriter replaces any existing file that has this name.
        srXML = New StreamWriter(nom)
        mySerializer = New XmlSerializer(ProjectResultat.GetType)

        ' Project and Resultat are attached just before serializing, so the export holds the
        ' inputs and the results in one document.
        ProjectResultat.Project = Project
        ProjectResultat.Resultat = Resultat

        mySerializer.Serialize(srXML, ProjectResultat)
        srXML.Close()

        MessageBox.Show("Nom de fichier : " & nom, "Fichier Exporté")
    End Sub
    '**************************************************************************************************
    ' Test de compatibilité Matlab TRNSYS
    '**************************************************************************************************
    Private Sub TestMatlabTRNSYS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestMatlabTRNSYS.Click


        ' Prepares the input XML and the weather file as Matlab_Generation_Click does, then runs
        ' the cesci_m.exe kernel and the executable in My.Settings.TRNSYS_Exe on the same study
        ' and writes their monthly figures side by side in resultat.csv.
        Dim NomFichier, NomRessource As String
        Dim nproc As New Process
        Dim newprocess As Process
        Dim srXML As StreamWriter
        Dim mySerializerProjet As XmlSerializer
        Dim myStreamReader_XML As StreamReader

        srXML = New StreamWriter(Directory_Calcul & "FichierMatlab.xml")   ' génération des données d'entrée matlab en XML
        mySerializerProjet = New XmlSerializer(Project.GetType)
        Call Change_Projet(sender, e)
        mySerializerProjet.Serialize(srXML, Project)
        srXML.Close()

        NomRessource = Project.Meteo.fichier.Remove(Project.Meteo.fichier.Length - 4, 4)
        NomRessource = NomRessource.Replace("-", "_")
        NomFichier = Directory_Calcul & "meteo.txt"
        ' A weather file of the user's (1000) is copied, as in Matlab_Generation_Click.
        If Project.Meteo.IdStation < 1000 Then
            Using outputfile As StreamWriter = New StreamWriter(NomFichier, False, Encoding.Default)
                outputfile.Write(My.Resources.ResourceManager.GetObject(NomRessource))
            End Using
        Else
            FileCopy(Project.Meteo.fichier, NomFichier)
        End If

        ' When the executable is missing, nproc is never started and its StartInfo.FileName stays
        ' empty, which is the condition the later WaitForExit guards test.
        If File.Exists(Directory_Calcul & "cesci_m.exe") Then

            nproc.StartInfo.WorkingDirectory = Directory_Calcul
            nproc.StartInfo.FileName = Directory_Calcul & "cesci_m.exe"
            ' The first engine is started without waiting. It runs while the deck is written.
            nproc.Start()
        Else
            MessageBox.Show("Le fichier CESCI_M.EXE n'a pas été trouvé.", "Fin de la simulation")
        End If

        ' The deck has to exist before the simulation is started below with CESCI.dck as its
        ' argument.
        Call Ecriture_Deck_TRNSYS()
        ' When the TRNSYS_Meteo setting is 1, meteo.txt is rebuilt after the deck is written,
        ' using the same station rules as above.
        If My.Settings.TRNSYS_Meteo = 1 Then
            ' meteo.txt is written again only once the first engine, which reads it, has ended.
            If nproc.StartInfo.FileName <> "" Then nproc.WaitForExit()
            NomRessource = Project.Meteo.fichier.Remove(Project.Meteo.fichier.Length - 4, 4)
            NomRessource = NomRessource.Replace("-", "_")
            NomFichier = Directory_Calcul & "meteo.txt"
            If Project.Meteo.IdStation < 1000 Then
                Using outputfile As StreamWriter = New StreamWriter(NomFichier, False, Encoding.Default)
                    outputfile.Write(My.Resources.ResourceManager.GetObject(NomRessource))
                End Using
            Else
                FileCopy(Project.Meteo.fichier, NomFichier)
            End If
        End If

        ' The deck path is wrapped in double quotes so that a folder containing spaces stays a
        ' single argument, followed by the /n switch.
        FileName = """" & Directory_Calcul & "CESCI.dck" & """ /n"


        If File.Exists(My.Settings.TRNSYS_Exe) Then

            ' Process.Start returns the started process, and WaitForExit then blocks the UI thread
            ' until the simulation ends.
            newprocess = Process.Start(My.Settings.TRNSYS_Exe, FileName)

            newprocess.WaitForExit()
        Else
            MessageBox.Show("Le fichier TRNSYS.EXE n'a pas été trouvé.", "Fin de la simulation")
        End If

        '***********************************************************************************************
        NomFichier = Directory_Etudes & "resultat.csv"
        '***********************************************************************************************

        ' The MATLAB kernel must have written its results before they are read.
        If nproc.StartInfo.FileName <> "" Then nproc.WaitForExit()
        ' Two rewrites make the kernel output readable by XmlSerializer: item elements become
        ' float, the element name it uses for Single array entries, and the root becomes Resultat.
        Call ChercherRemplacerFichierTexte(Directory_Calcul & "Resultat.xml", Directory_Calcul & "Resultat2.xml", "item", "float", Message)
        Call ChercherRemplacerFichierTexte(Directory_Calcul & "Resultat2.xml", Directory_Calcul & "Resultatter.xml", "root", "Resultat", Message)

        myStreamReader_XML = New StreamReader(Directory_Calcul & "Resultatter.xml")
        mySerializerProjet = New XmlSerializer(Resultat.GetType)
        ' With no Catch here, a parse failure propagates out of the handler once the reader has
        ' been closed.
        Try
            Resultat = DirectCast(mySerializerProjet.Deserialize(myStreamReader_XML), Resultat)
        Finally
            myStreamReader_XML.Close()
        End Try

        ' Five passes alternate between CESCI.txt and CESCI.mon, overwriting CESCI.txt along the
        ' way, and leave the final text in CESCI.mon. If each pass replaces every occurrence,
        ' three spaces become ;;; and then one ;, while five spaces become ;;;;; then ;; and
        ' finally ;.
        FileName = Directory_Calcul & "CESCI.txt"
        FileName_Output = Directory_Calcul & "CESCI.mon"
        Call ChercherRemplacerFichierTexte(FileName, FileName_Output, " ", ";", Message)
        Call ChercherRemplacerFichierTexte(FileName_Output, FileName, ";;;;", ";", Message)
        Call ChercherRemplacerFichierTexte(FileName, FileName_Output, ";;;", ";", Message)
        Call ChercherRemplacerFichierTexte(FileName_Output, FileName, ";;", ";", Message)
        Call ChercherRemplacerFichierTexte(FileName, FileName_Output, ";;", ";", Message)

        '***********************************************************************************************
        ' Lecture du fichier CESCI.mon tabulé automatiquement et mis directement en résultats
        Call LectureFichierTexte(FileName_Output, Resultats, EnteteResultats, NbreResultats, NbreDataResultats, Message, 1)
        ' fin remise en forme
        '*************************************************************************************************

        Dim Monthly As Single

        ' Encoding.Default keeps the accented month and header names in the system ANSI code page.
        Using sw_std_2 As StreamWriter = New StreamWriter(NomFichier, False, Encoding.Default)
            ' The first header row labels the two blocks; the second names eight kernel columns,
            ' an empty separator column and eight columns from the other simulation.
            sw_std_2.WriteLine(";Matlab;;;;;;;;;TRNSYS")
            sw_std_2.WriteLine("Mois;Irradiation;Capteur;PertesTuyau;PertesBallon;Appoint;ECS;ECS_théo;ESU;;Irradiation;Capteur;PertesTuyau;PertesBallon;Appoint;ECS;ECS_théo;Losses_Ref")
            Dim Mois As String = ""
            ' Pass 12 writes the yearly totals, matching index 12 of Resultat and row 12 of
            ' Resultats.
            For i = 0 To 12 ' 12 mois et total
                Select Case i
                    Case 0
                        Mois = "Janvier"
                    Case 1
                        Mois = "Février"
                    Case 2
                        Mois = "Mars"
                    Case 3
                        Mois = "Avril"
                    Case 4
                        Mois = "Mai"
                    Case 5
                        Mois = "Juin"
                    Case 6
                        Mois = "Juillet"
                    Case 7
                        Mois = "Aout"
                    Case 8
                        Mois = "Septembre"
                    Case 9
                        Mois = "Octobre"
                    Case 10
                        Mois = "Novembre"
                    Case 11
                        Mois = "Décembre"
                    Case 12
                        Mois = "Total"
                End Select
                Mois = Mois & ";" & Convert.ToString(Decimal.Floor(Resultat.irr(i))) & ";" & _
                       Convert.ToString(Decimal.Floor(Resultat.apport_solaire(i))) & ";" & _
                       Convert.ToString(Decimal.Floor(Resultat.perte_tuyaux(i))) & ";"

                ' perte_ballon is negated before flooring, so -12.3 is written as 12.
                Mois = Mois & Convert.ToString(Decimal.Floor(-Resultat.perte_ballon(i))) & ";" & _
                        Convert.ToString(Decimal.Floor(Resultat.appoint_ballon(i))) & ";"
                Mois = Mois & Convert.ToString(Decimal.Floor(Resultat.besoin_ECS_reel(i))) & ";" & _
                       Convert.ToString(Decimal.Floor(Resultat.besoin_ECS_theo(i))) & ";" & _
                       Convert.ToString(Decimal.Floor(Resultat.EnergieSolaireUtile(i))) & ";;"
                ' Columns 2 to 9 of row i of Resultats are truncated with Int and made positive,
                ' so -3.7 becomes -4 and is written as 4.
                For j = 0 To 7
                    Monthly = Int(Convert.ToSingle(Resultats(i, j + 2)))
                    If Monthly < 0 Then
                        Monthly = -Monthly
                    End If
                    Mois = Mois & Convert.ToString(Monthly) & ";"
                Next
                sw_std_2.WriteLine(Mois)

            Next

        End Using

    End Sub

    '**************************************************************************************************
    ' Affichage des caractéristiques du capteur
    '**************************************************************************************************
    Private Sub Affichage_Caracteristiques_Capteur()

        ' CapteurAffiche keeps the index of the displayed collector, which EnregistreCapteur_Click
        ' overwrites; the combo index is used directly on Capteurs, so the two lists have to stay
        ' in the same order.
        CapteurAffiche = ComboCapteur.SelectedIndex
        TextFabricant.Text = Capteurs(ComboCapteur.SelectedIndex).Fabricant
        TextModele.Text = Capteurs(ComboCapteur.SelectedIndex).NomProduit
        TextTypeCapteur.Text = Capteurs(ComboCapteur.SelectedIndex).TypeCapteur
        TextSHT.Text = Capteurs(ComboCapteur.SelectedIndex).SHorsTout
        TextSE.Text = Capteurs(ComboCapteur.SelectedIndex).SEntree
        TextEta0.Text = Capteurs(ComboCapteur.SelectedIndex).eta0_SE
        TextA1.Text = Capteurs(ComboCapteur.SelectedIndex).a1_SE
        TextA2.Text = Capteurs(ComboCapteur.SelectedIndex).a2_SE
        TextC.Text = Capteurs(ComboCapteur.SelectedIndex).C_SE
        TextB0.Text = Capteurs(ComboCapteur.SelectedIndex).b0

        TextCertifKeymark.Text = Capteurs(ComboCapteur.SelectedIndex).CertificatKeymark
        TextDateCertif.Text = Capteurs(ComboCapteur.SelectedIndex).DateKeymark
        TextAvisTechnique.Text = Capteurs(ComboCapteur.SelectedIndex).AvisTechnique
        TextDateAvisTech.Text = Capteurs(ComboCapteur.SelectedIndex).DateAvisTechnique

        ' The curve is drawn from the text boxes just filled, and their strings are converted to
        ' numbers implicitly under the current culture.
        Me.GraphRendementCapteur.Series(0).Points.Clear()

        Dim DiffTempSurIrr As Single = 0
        ' Fifty points with x running from 0 to 0.49 in steps of 0.01, each worth (eta0 - a1·x -
        ' 1000·a2·x²)·SE·1000 and clipped at zero; with eta0 0.8, a1 4, a2 0.01 and SE 2, x = 0.1
        ' gives (0.8 - 0.4 - 0.1)·2000 = 600.
        For i = 1 To 50

            Dim rendement As Single = (TextEta0.Text - DiffTempSurIrr * TextA1.Text - DiffTempSurIrr * DiffTempSurIrr * 1000 * TextA2.Text) * TextSE.Text * 1000
            If rendement < 0 Then rendement = 0
            Me.GraphRendementCapteur.Series(0).Points.AddXY(DiffTempSurIrr, rendement)
            DiffTempSurIrr = DiffTempSurIrr + 0.01

        Next

    End Sub

    '**************************************************************************************************
    ' Mise à jour éventuelle du capteur
    '**************************************************************************************************

    Private Sub EnregistreCapteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistreCapteur.Click

        ' Only a Yes answer copies the boxes into the entry at CapteurAffiche.
        Result = MessageBox.Show("Etes-vous sûr d'enregistrer les modifications du capteur existant ?", "Enregistrer les modifications du capteur", MessageBoxButtons.YesNo)
        If Result = DialogResult.Yes Then

            Capteurs(CapteurAffiche).Fabricant = TextFabricant.Text
            Capteurs(CapteurAffiche).NomProduit = TextModele.Text
            Capteurs(CapteurAffiche).TypeCapteur = TextTypeCapteur.Text
            ' Convert.ToSingle throws on text it cannot parse; the three text fields above are
            ' already assigned by then, and nothing has been written to disk yet.
            Capteurs(CapteurAffiche).SHorsTout = Convert.ToSingle(TextSHT.Text)
            Capteurs(CapteurAffiche).SEntree = Convert.ToSingle(TextSE.Text)
            Capteurs(CapteurAffiche).eta0_SE = Convert.ToSingle(TextEta0.Text)
            Capteurs(CapteurAffiche).a1_SE = Convert.ToSingle(TextA1.Text)
            Capteurs(CapteurAffiche).a2_SE = Convert.ToSingle(TextA2.Text)
            Capteurs(CapteurAffiche).C_SE = Convert.ToSingle(TextC.Text)
            Capteurs(CapteurAffiche).b0 = Convert.ToSingle(TextB0.Text)

            Capteurs(CapteurAffiche).CertificatKeymark = TextCertifKeymark.Text
            Capteurs(CapteurAffiche).DateKeymark = TextDateCertif.Text
            Capteurs(CapteurAffiche).AvisTechnique = TextAvisTechnique.Text
            Capteurs(CapteurAffiche).DateAvisTechnique = TextDateAvisTech.Text

            ' Génération du fichier xml
            Dim srCapt As New StreamWriter(Directory_Data & "Capteurs.xml")
            ' The whole list is serialized, replacing Capteurs.xml in Directory_Data.
            Dim mySerializerCapteur As New XmlSerializer(GetType(List(Of Capteur)))
            mySerializerCapteur.Serialize(srCapt, Capteurs)
            srCapt.Close()

            ' Clearing the flag stops ComboCapteur_SelectedIndexChanged from offering the save
            ' again.
            ChangeCapteur = False

        End If

    End Sub

    '**************************************************************************************************
    ' Enregistrement d'un nouveau capteur
    '**************************************************************************************************

    Private Sub EnregistreNouveauCapteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistreNouveauCapteur.Click

        Dim nouveaucapteur As New Capteur

        nouveaucapteur.Fabricant = TextFabricant.Text
        nouveaucapteur.NomProduit = TextModele.Text
        nouveaucapteur.TypeCapteur = TextTypeCapteur.Text
        nouveaucapteur.SHorsTout = Convert.ToSingle(TextSHT.Text)
        nouveaucapteur.SEntree = Convert.ToSingle(TextSE.Text)
        nouveaucapteur.eta0_SE = Convert.ToSingle(TextEta0.Text)
        nouveaucapteur.a1_SE = Convert.ToSingle(TextA1.Text)
        nouveaucapteur.a2_SE = Convert.ToSingle(TextA2.Text)
        nouveaucapteur.C_SE = Convert.ToSingle(TextC.Text)
        nouveaucapteur.b0 = Convert.ToSingle(TextB0.Text)

        nouveaucapteur.CertificatKeymark = TextCertifKeymark.Text
        nouveaucapteur.DateKeymark = TextDateCertif.Text
        nouveaucapteur.AvisTechnique = TextAvisTechnique.Text
        nouveaucapteur.DateAvisTechnique = TextDateAvisTech.Text

        ' The new id is the count before adding plus one, so with five entries the new collector
        ' gets 6.
        nouveaucapteur.IdCapteur = Capteurs.Count + 1
        Capteurs.Add(nouveaucapteur)

        ' Génération du fichier xml
        Dim srCapt As New StreamWriter(Directory_Data & "Capteurs.xml")
        Dim mySerializerCapteur As New XmlSerializer(GetType(List(Of Capteur)))
        mySerializerCapteur.Serialize(srCapt, Capteurs)
        srCapt.Close()

        ' Both combo boxes get the same "Fabricant : NomProduit" label, keeping their indices in
        ' step with Capteurs.
        ComboNomCapteur.Items.Add(nouveaucapteur.Fabricant & " : " & nouveaucapteur.NomProduit)
        ComboCapteur.Items.Add(nouveaucapteur.Fabricant & " : " & nouveaucapteur.NomProduit)
        ' Selecting the last index raises SelectedIndexChanged, whose handler shows the new
        ' collector and records its index in CapteurAffiche.
        ComboCapteur.SelectedIndex = Capteurs.Count - 1

    End Sub

    ''' <summary>
    ''' RadioButtonAvisTechnique has no Handles entry of its own; its state is read only when one of
    ''' the two handled buttons changes, for example when one of them is unchecked because another
    ''' option in the same group was chosen.
    ''' </summary>
    Private Sub RadioButtonCapteur_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKeymark.CheckedChanged, RadioButtonPerformance.CheckedChanged

        If RadioButtonKeymark.Checked = True Then
            WebBrowserCapteur.Visible = True

            ' New Uri throws UriFormatException on a malformed address, and the site's root page
            ' is loaded instead.
            Try
                WebBrowserCapteur.Navigate(New Uri("http://solarkey.dk/solarkeymarkdata/qCollectorCertificates/ShowQCollectorCertificatesTable.aspx"))
            Catch ex As UriFormatException
                WebBrowserCapteur.Navigate(New Uri("http://solarkey.dk"))
            End Try
        End If
        If RadioButtonAvisTechnique.Checked = True Then
            WebBrowserCapteur.Visible = True

            Try
                WebBrowserCapteur.Navigate(New Uri("http://www.cstb.fr/evaluations/atec-et-dta/rechercher-un-atec-ou-un-dta.html"))
            Catch ex As UriFormatException
                WebBrowserCapteur.Navigate(New Uri("http://www.cstb.fr"))
            End Try


        End If

        ' Only the performance option shows the curve; every other state hides it and shows the
        ' browser.
        If RadioButtonPerformance.Checked = True Then
            GraphRendementCapteur.Visible = True
            WebBrowserCapteur.Visible = False
        Else
            GraphRendementCapteur.Visible = False
            WebBrowserCapteur.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Also raised by InfoGene.Deselecting, so pending collector edits are offered for saving there
    ''' too.
    ''' </summary>
    Private Sub ComboCapteur_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoGene.Deselecting, ComboCapteur.SelectedIndexChanged

        If ChangeCapteur = True Then
            ' CapteurAffiche still points to the previously displayed collector here, so Yes saves
            ' the edits into that entry before the new selection is shown; EnregistreCapteur_Click
            ' then asks for its own confirmation.
            Result = MessageBox.Show("Le capteur a été modifié. L'enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
            If Result = DialogResult.Yes Then
                Call EnregistreCapteur_Click(sender, e)
            End If
        End If

        ChangeCapteur = False
        Call Affichage_Caracteristiques_Capteur()
        ' Cleared again after the text boxes are refilled, so any change flagged during the refill
        ' does not count as a user edit.
        ChangeCapteur = False

    End Sub

    Private Sub Surface_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextSE.Validating, TextSHT.Validating
        ' ValidationSaisie is called with 1 and 15 for both surface boxes and fills ErreurSaisie;
        ' on failure, Cancel keeps the focus in the box, its text is selected for retyping, and
        ' the error icon shows the message.
        If ValidationSaisie(sender.Text, ErreurSaisie, 1, 15) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            Call ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub
    ''' <summary>
    ''' Once the box validates, the error icon set by Surface_Validating is cleared.
    ''' </summary>
    Private Sub Surface_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSE.Validated, TextSHT.Validated
        Call ErrorProvider.SetError(sender, "")
    End Sub

#End Region

#End Region

End Class
