' Loads the reference lists of storage tanks, solar collectors and backup systems from XML files
' into shared lists and combo boxes, and sets up the form at start-up. It also builds a default
' project from the first tank and collector entries, and handles opening, saving and quitting.
' Principal_Load sets the data folders, loads the three lists, and only then calls
' Initialize_Project, which reads element 0 of Capteurs and Ballons. The field FileName is a
' shared scratch variable reused by several methods. FileNameProject holds the current project
' path, and an empty string means the project has no file yet.
Imports System.IO
Imports System.Xml.Serialization

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Ballons from Ballons.xml and lists each tank in five combo boxes. Clearing first means
    ''' a second call replaces the items rather than appending to them.
    ''' </summary>
    Private Sub Charge_Fichier_Ballon()
        ' Chargement des données ballon, puis affichage
        ComboBallon.Items.Clear()
        ComboBallon1.Items.Clear()
        ComboBallon2.Items.Clear()
        ComboBallon3.Items.Clear()
        ComboBallon4.Items.Clear()

        ' The result depends on Directory_Data, which Principal_Load must set before this runs.
        FileName = Directory_Data & "Ballons.xml"
        If File.Exists(FileName) Then

            Dim reader As StreamReader = New StreamReader(FileName)
            ' With this type, XmlSerializer expects the default list root element ArrayOfBallon. A
            ' deserialization error propagates to the caller once the Finally has closed the
            ' reader.
            Dim x As XmlSerializer = New XmlSerializer(GetType(List(Of Ballon)))
            Try

                Ballons = DirectCast(x.Deserialize(reader), List(Of Ballon))
            Finally
                reader.Close()

            End Try

            ' Items are added in list order, so item i in any of the five combos is Ballons(i).
            ' For example, Fabricant "X" and NomBallon "300L" show as "X : 300L".
            For i = 0 To Ballons.Count - 1
                ComboBallon.Items.Add(Ballons(i).Fabricant & " : " & Ballons(i).NomBallon)
                ComboBallon1.Items.Add(Ballons(i).Fabricant & " : " & Ballons(i).NomBallon)
                ComboBallon2.Items.Add(Ballons(i).Fabricant & " : " & Ballons(i).NomBallon)
                ComboBallon3.Items.Add(Ballons(i).Fabricant & " : " & Ballons(i).NomBallon)
                ComboBallon4.Items.Add(Ballons(i).Fabricant & " : " & Ballons(i).NomBallon)
            Next
        Else
            ' End stops the whole application at once, so none of the code after this call runs.
            MessageBox.Show("Le fichier de données ballon " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

        ' Only ComboBallon gets a selection here. Index 0 needs at least one tank in the file.
        ComboBallon.SelectedIndex = 0
        Affichage_Caracteristiques_Ballon()
    End Sub

    ''' <summary>
    ''' Same pattern as Charge_Fichier_Ballon: fills Capteurs from Capteurs.xml and shows "Fabricant
    ''' : NomProduit" in two combos, where item i matches Capteurs(i).
    ''' </summary>
    Private Sub Charge_Fichier_Capteur()
        ' Chargement des données capteur, puis affichage
        ComboNomCapteur.Items.Clear()
        ComboCapteur.Items.Clear()

        FileName = Directory_Data & "Capteurs.xml"
        If File.Exists(FileName) Then

            Dim reader As StreamReader = New StreamReader(FileName)
            Dim x As XmlSerializer = New XmlSerializer(GetType(List(Of Capteur)))
            Try

                Capteurs = DirectCast(x.Deserialize(reader), List(Of Capteur))
            Finally
                reader.Close()

            End Try

            For i = 0 To Capteurs.Count - 1
                ComboNomCapteur.Items.Add(Capteurs(i).Fabricant & " : " & Capteurs(i).NomProduit)
                ComboCapteur.Items.Add(Capteurs(i).Fabricant & " : " & Capteurs(i).NomProduit)
            Next
        Else
            MessageBox.Show("Le fichier de données capteurs " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

        ' Needs at least one collector. Only ComboCapteur is given a selection before its details
        ' are displayed.
        ComboCapteur.SelectedIndex = 0
        Affichage_Caracteristiques_Capteur()
    End Sub

    ''' <summary>
    ''' Fills Appoints from Appoint.xml. The combo shows NomAppoint alone, in list order, so item i
    ''' is Appoints(i).
    ''' </summary>
    Private Sub Charge_Fichier_Appoint()
        ' Chargement des données des systèmes d'appoint, puis affichage

        ComboEnergieAppoint.Items.Clear()

        FileName = Directory_Data & "Appoint.xml"
        If File.Exists(FileName) Then

            Dim reader As StreamReader = New StreamReader(FileName)
            Dim x As XmlSerializer = New XmlSerializer(GetType(List(Of Appoint)))
            Try

                Appoints = DirectCast(x.Deserialize(reader), List(Of Appoint))
            Finally
                reader.Close()

            End Try

            For i = 0 To Appoints.Count - 1
                ComboEnergieAppoint.Items.Add(Appoints(i).NomAppoint)

            Next
        Else
            MessageBox.Show("Le fichier de données des systèmes d'appoint " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

        ' Selecting index 0 needs Appoint.xml to hold at least one entry.
        ComboEnergieAppoint.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Start-up sequence. Settings choose which panels are shown, the data folders are set, the
    ''' reference lists are loaded, and then a default project is built and pushed to the tabs.
    ''' Later steps need the earlier ones: the list loaders need Directory_Data, and
    ''' Initialize_Project needs the loaded lists.
    ''' </summary>
    Private Sub Principal_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        If My.Settings.Matlab = True Then
            Matlab_GroupBox.Visible = True
        Else
            Matlab_GroupBox.Visible = False

        End If
        If My.Settings.TRNSYS = True Then
            TRNSYS_GroupBox.Visible = True
        Else
            TRNSYS_GroupBox.Visible = False

        End If

        ' The equipment tab is removed from the tab control, not just hidden, so it is absent for
        ' the whole session when this setting is off.
        If My.Settings.GestionMateriel = False Then
            InfoGene.TabPages.Remove(TabPage_Matériel)

        End If

        If My.Settings.Calcul_Debuggage = False Then
            TestMatlabTRNSYS.Visible = False
        Else
            TestMatlabTRNSYS.Visible = True
        End If

        If My.Settings.RapportComplémentaire = False Then
            AffichageRapport2.Visible = False
        Else
            AffichageRapport2.Visible = True
        End If

        WebBrowserCapteur.Visible = False

        ' The data folders are resolved under the process's current working directory.
        FileName = Directory.GetCurrentDirectory()

        ' Each path ends with the platform's separator, so file names are appended directly, for
        ' example Directory_Data & "Ballons.xml".
        Directory_Data = Path.Combine(FileName, "Data") + Path.DirectorySeparatorChar
        Directory_Etudes = Path.Combine(FileName, "Etudes") + Path.DirectorySeparatorChar
        Directory_Calcul = Path.Combine(FileName, "Calcul") + Path.DirectorySeparatorChar
        Directory_Images = Path.Combine(FileName, "Images") + Path.DirectorySeparatorChar

        ' ChangeBallon and ChangeCapteur are cleared before the lists are loaded, and again after
        ' the tabs are filled.
        Charge_Station_Meteo()
        ChangeBallon = False
        ChangeCapteur = False

        ' Appel des fonctions de création des listes déroulantes
        Charge_Fichier_Ballon()
        Charge_Fichier_Capteur()
        Charge_Fichier_Appoint()

        ' Must come after the three loaders, because it indexes Capteurs(0) and Ballons(0).
        Initialize_Project()
        ' Mise à jour des valeurs des onglets
        UpDate_Onglet()

        ' Désactivation des controles inutiles
        ChangeEtude = False
        ' Cleared again after the defaults are shown, so the new project starts as unmodified
        ' whatever the loading steps set. ChangeEtude is cleared only here.
        ChangeBallon = False
        ChangeCapteur = False

        ' Report and export stay disabled until results exist.
        AffichageRapport.Enabled = False
        AffichageRapport2.Enabled = False
        ExportResultat.Enabled = False

        ProgressBar1.Visible = False
        ChargementNoyauCalcul.Visible = False
        Ballon1Icon.Visible = False
        Ballon2Icon.Visible = False
        Ballon3Icon.Visible = False
        Ballon4Icon.Visible = False

        Conso1_Icon.Visible = False
        Conso2_Icon.Visible = False
        Conso3_Icon.Visible = False
        Conso4_Icon.Visible = False

        'Initialisation des tableaux
        DataGridResultatsMensuels.RowCount = 12
        ' Twelve rows, indexes 0 to 11, each set to a height of 28.
        Dim j As Integer
        For j = 0 To 11
            DataGridResultatsMensuels.Rows(j).Height = 28
        Next

        DataGridResultatsAnnuels.RowCount = 1
        DataGridResultatsAnnuels.Rows(0).Height = 28
    End Sub

    ''' <summary>
    ''' Deletes every file in Directory_Calcul except those whose full path contains one of four
    ''' names. The match is a case-sensitive substring search on the whole path, not an exact
    ''' file-name comparison.
    ''' </summary>
    Private Sub EffaceFichiersInutiles()
        ' Effacement des fichiers inutiles

        Dim ReferenceMeteo, Matlab, Noyau, ProfilECS As Integer
        Dim filenames As String() = Directory.GetFiles(Directory_Calcul, "*.*")

        For Each FileName As String In filenames
            ReferenceMeteo = FileName.IndexOf("France.dat")
            Matlab = FileName.IndexOf("CESCI__v18_IHM_FL_codegen_win32.dll")
            Noyau = FileName.IndexOf("cesci_m.exe")
            ProfilECS = FileName.IndexOf("ProfilECS_NordEtSud.txt")
            If ReferenceMeteo = -1 And Matlab = -1 And Noyau = -1 And ProfilECS = -1 Then
                File.Delete(FileName)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Offers to save a modified study, cleans the Calcul folder and then ends the process. The
    ''' cleanup and End run whether or not the user saved.
    ''' </summary>
    Private Sub Quitter()
        ' Enregistrement et fermeture du programme

        Dim Enregistrer = True

        If ChangeEtude = True Then
            ' il y a eu des changements dans l'étude
            Result = MessageBox.Show("L'étude a été modifiée. L'enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
            If Result = System.Windows.Forms.DialogResult.Yes Then
                ' A project that already has a path is saved there without a dialog.
                If FileNameProject <> "" Then
                    Sauve_Project(FileNameProject)
                Else
                    SaveFileDialog.InitialDirectory = Directory_Etudes

                    ' Repeats until a file is saved or the user agrees to leave unsaved. With an
                    ' empty name or a cancelled dialog, answering No to that prompt opens the save
                    ' dialog again.
                    Do While FileNameProject = "" And Enregistrer = True
                        If SaveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then FileNameProject = SaveFileDialog.FileName
                        If FileNameProject = "" Then
                            Result = MessageBox.Show("Aucun nom de fichier spécifé. Voulez-vous quitter sans enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
                            If Result = System.Windows.Forms.DialogResult.Yes Then
                                Enregistrer = False
                            End If
                        Else
                            Sauve_Project(FileNameProject)
                        End If
                    Loop

                End If
            End If
        End If

        ' effacement des fichiers inutiles dans le répertoire "Calcul"
        EffaceFichiersInutiles()

        End
    End Sub

    ''' <summary>
    ''' Closing the form goes through Quitter, which ends the process with End.
    ''' </summary>
    Private Sub Principal_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Quitter()
    End Sub

    Private Sub AProposDe_ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AProposDe_ToolStripMenuItem.Click
        ' Affichage du dialogue "a propos de"
        Apropos.ShowDialog()
    End Sub

    ''' <summary>
    ''' The menu item uses the same save prompt and cleanup as closing the window.
    ''' </summary>
    Private Sub FermerToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles FermerToolStripMenuItem1.Click
        ' Fermer le programme selon le menu (Fichier / Quitter)
        Quitter()
    End Sub

    ''' <summary>
    ''' Initialize_Project clears FileNameProject, so the next Save uses the project name or asks
    ''' for a file.
    ''' </summary>
    Private Sub NouveauProjetToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles NouveauProjetToolStripMenuItem1.Click
        ' Ouverture d'un nouveau projet: remise à zero du projet et des onglets
        Initialize_Project()
        UpDate_Onglet()
        Effacage_resultats()

        AffichageRapport.Enabled = False
        AffichageRapport2.Enabled = False
        ExportResultat.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets FileNameProject and fills every project section with defaults. The collector and the
    ''' four dwellings take their data from element 0 of Capteurs and Ballons. Both lists must
    ''' therefore be loaded and non-empty before this is called.
    ''' </summary>
    Private Sub Initialize_Project()
        ' mise en place des valeurs par défaut des onglets
        FileNameProject = ""

        Project.InfoGen.Nom = ""
        Project.InfoGen.Adresse1 = ""
        Project.InfoGen.Adresse2 = ""
        Project.InfoGen.Ville = ""
        Project.InfoGen.DateProjet = Today
        Project.InfoGen.EtudeRealiseePar = ""
        Project.InfoGen.MaitreOuvrage = ""

        Project.Meteo.IdStation = 13
        Project.Meteo.Station = "Chambery"
        Project.Meteo.Latitude = 45.8
        Project.Meteo.Longitude = 5.53
        Project.Meteo.TextBase = -10
        Project.Meteo.TEF_Av = 10.58
        Project.Meteo.dtampl = 4.25
        Project.Meteo.Departement = 73
        Project.Meteo.Altitude = 239
        Project.Meteo.fichier = "Chambery-14-mtgn.txt"
        Project.Meteo.BibliothequeMeteo = True

        ' Every collector field below indexes Capteurs by IdCollector. Changing this one default
        ' changes all of them together.
        Project.Collector.IdCollector = 0
        ' Same "Fabricant : NomProduit" text as the combo items, so the stored name matches the
        ' entry at the same index.
        Project.Collector.Nom = Capteurs(Project.Collector.IdCollector).Fabricant & " : " & Capteurs(Project.Collector.IdCollector).NomProduit
        Project.Collector.Nombre = 20
        Project.Collector.SHorsTout = Capteurs(Project.Collector.IdCollector).SHorsTout
        Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree
        Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
        Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
        Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
        Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE
        Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
        Project.Collector.Slope = 45
        Project.Collector.Azim = 0

        Project.Building.NbEtage = 4
        Project.Building.NbLog_Palier = 4
        Project.Building.TconsECS = 45
        Project.Building.NbLogement1 = 4
        Project.Building.NbLogement2 = 4
        Project.Building.NbLogement3 = 4
        Project.Building.NbLogement4 = 4
        Project.Building.Appoint = 1

        ' Each dwelling copies its tank data from Ballons(IdBallon). Several fields are renamed on
        ' the way: Type_Appoint becomes TypeAppoint, Pertes_UA becomes UA_bal, EchSol_UA becomes
        ' UA_Ech_Sol, and EchApp_UA becomes UA_Ech_App.
        Project.Logement1.TypeLogement = "Type 3"
        Project.Logement1.ConsoRef = 90
        Project.Logement1.IdBallon = 0
        Project.Logement1.NomBallon = Ballons(Project.Logement1.IdBallon).Fabricant & " : " & Ballons(Project.Logement1.IdBallon).NomBallon
        Project.Logement1.Vtot = Ballons(Project.Logement1.IdBallon).Vtot
        Project.Logement1.DiamBallon = Ballons(Project.Logement1.IdBallon).DiamBallon
        Project.Logement1.TypeAppoint = Ballons(Project.Logement1.IdBallon).Type_Appoint
        Project.Logement1.UA_bal = Ballons(Project.Logement1.IdBallon).Pertes_UA
        Project.Logement1.Pos_App = Ballons(Project.Logement1.IdBallon).Pos_App
        Project.Logement1.P_Relec = Ballons(Project.Logement1.IdBallon).P_Relec
        Project.Logement1.hr_Ech_Sol = Ballons(Project.Logement1.IdBallon).hr_Ech_Sol
        Project.Logement1.hr_Ech_Ap = Ballons(Project.Logement1.IdBallon).hr_Ech_Ap
        Project.Logement1.UA_Ech_Sol = Ballons(Project.Logement1.IdBallon).EchSol_UA
        Project.Logement1.UA_Ech_App = Ballons(Project.Logement1.IdBallon).EchApp_UA
        Project.Logement1.TconsAppoint = Ballons(Project.Logement1.IdBallon).TconsAppoint
        Project.Logement1.hr_PAC_bas = Ballons(Project.Logement1.IdBallon).hr_PAC_bas
        Project.Logement1.hr_PAC_haut = Ballons(Project.Logement1.IdBallon).hr_PAC_haut

        ' Dwellings 2 to 4 repeat the Logement1 pattern field by field. A field added to one block
        ' has to be added to all four.
        Project.Logement2.TypeLogement = "Type 3"
        Project.Logement2.ConsoRef = 90
        Project.Logement2.IdBallon = 0
        Project.Logement2.NomBallon = Ballons(Project.Logement2.IdBallon).Fabricant & " : " & Ballons(Project.Logement2.IdBallon).NomBallon
        Project.Logement2.Vtot = Ballons(Project.Logement2.IdBallon).Vtot
        Project.Logement2.DiamBallon = Ballons(Project.Logement2.IdBallon).DiamBallon
        Project.Logement2.TypeAppoint = Ballons(Project.Logement2.IdBallon).Type_Appoint
        Project.Logement2.UA_bal = Ballons(Project.Logement2.IdBallon).Pertes_UA
        Project.Logement2.Pos_App = Ballons(Project.Logement2.IdBallon).Pos_App
        Project.Logement2.P_Relec = Ballons(Project.Logement2.IdBallon).P_Relec
        Project.Logement2.hr_Ech_Sol = Ballons(Project.Logement2.IdBallon).hr_Ech_Sol
        Project.Logement2.hr_Ech_Ap = Ballons(Project.Logement2.IdBallon).hr_Ech_Ap
        Project.Logement2.UA_Ech_Sol = Ballons(Project.Logement2.IdBallon).EchSol_UA
        Project.Logement2.UA_Ech_App = Ballons(Project.Logement2.IdBallon).EchApp_UA
        Project.Logement2.TconsAppoint = Ballons(Project.Logement2.IdBallon).TconsAppoint
        Project.Logement2.hr_PAC_bas = Ballons(Project.Logement2.IdBallon).hr_PAC_bas
        Project.Logement2.hr_PAC_haut = Ballons(Project.Logement2.IdBallon).hr_PAC_haut

        Project.Logement3.TypeLogement = "Type 3"
        Project.Logement3.ConsoRef = 90
        Project.Logement3.IdBallon = 0
        Project.Logement3.NomBallon = Ballons(Project.Logement3.IdBallon).Fabricant & " : " & Ballons(Project.Logement3.IdBallon).NomBallon
        Project.Logement3.Vtot = Ballons(Project.Logement3.IdBallon).Vtot
        Project.Logement3.DiamBallon = Ballons(Project.Logement3.IdBallon).DiamBallon
        Project.Logement3.TypeAppoint = Ballons(Project.Logement3.IdBallon).Type_Appoint
        Project.Logement3.UA_bal = Ballons(Project.Logement3.IdBallon).Pertes_UA
        Project.Logement3.Pos_App = Ballons(Project.Logement3.IdBallon).Pos_App
        Project.Logement3.P_Relec = Ballons(Project.Logement3.IdBallon).P_Relec
        Project.Logement3.hr_Ech_Sol = Ballons(Project.Logement3.IdBallon).hr_Ech_Sol
        Project.Logement3.hr_Ech_Ap = Ballons(Project.Logement3.IdBallon).hr_Ech_Ap
        Project.Logement3.UA_Ech_Sol = Ballons(Project.Logement3.IdBallon).EchSol_UA
        Project.Logement3.UA_Ech_App = Ballons(Project.Logement3.IdBallon).EchApp_UA
        Project.Logement3.TconsAppoint = Ballons(Project.Logement3.IdBallon).TconsAppoint
        Project.Logement3.hr_PAC_bas = Ballons(Project.Logement3.IdBallon).hr_PAC_bas
        Project.Logement3.hr_PAC_haut = Ballons(Project.Logement3.IdBallon).hr_PAC_haut

        Project.Logement4.TypeLogement = "Type 3"
        Project.Logement4.ConsoRef = 90
        Project.Logement4.IdBallon = 0
        Project.Logement4.NomBallon = Ballons(Project.Logement4.IdBallon).Fabricant & " : " & Ballons(Project.Logement4.IdBallon).NomBallon
        Project.Logement4.Vtot = Ballons(Project.Logement4.IdBallon).Vtot
        Project.Logement4.DiamBallon = Ballons(Project.Logement4.IdBallon).DiamBallon
        Project.Logement4.TypeAppoint = Ballons(Project.Logement4.IdBallon).Type_Appoint
        Project.Logement4.UA_bal = Ballons(Project.Logement4.IdBallon).Pertes_UA
        Project.Logement4.Pos_App = Ballons(Project.Logement4.IdBallon).Pos_App
        Project.Logement4.P_Relec = Ballons(Project.Logement4.IdBallon).P_Relec
        Project.Logement4.hr_Ech_Sol = Ballons(Project.Logement4.IdBallon).hr_Ech_Sol
        Project.Logement4.hr_Ech_Ap = Ballons(Project.Logement4.IdBallon).hr_Ech_Ap
        Project.Logement4.UA_Ech_Sol = Ballons(Project.Logement4.IdBallon).EchSol_UA
        Project.Logement4.UA_Ech_App = Ballons(Project.Logement4.IdBallon).EchApp_UA
        Project.Logement4.TconsAppoint = Ballons(Project.Logement4.IdBallon).TconsAppoint
        Project.Logement4.hr_PAC_bas = Ballons(Project.Logement4.IdBallon).hr_PAC_bas
        Project.Logement4.hr_PAC_haut = Ballons(Project.Logement4.IdBallon).hr_PAC_haut
    End Sub

    Private Sub OuvrirUnProjetToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles OuvrirUnProjetToolStripMenuItem.Click
        ' Charge le projet sélectionné dans OpenFileDialog

        OpenFileDialog.InitialDirectory = Directory_Etudes

        ' Only OK loads a file and clears the results.
        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The path is recorded before loading, so later saves write back to this file.
            FileNameProject = OpenFileDialog.FileName
            ' Charge_Project replaces the whole Project object, and UpDate_Onglet then shows it on
            ' the tabs.
            Charge_Project(FileNameProject)
            UpDate_Onglet()

            AffichageRapport.Enabled = False
            AffichageRapport2.Enabled = False
            ExportResultat.Enabled = False
            ProgressBar1.Visible = False
            ChargementNoyauCalcul.Visible = False

            Effacage_resultats()
        End If
    End Sub

    Private Sub SauvegarderToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SauvegarderToolStripMenuItem.Click
        ' Sauvegarde le projet, en demandant un nom de fichier si besoin

        SaveFileDialog.InitialDirectory = Directory_Etudes

        ' A project name is turned into a file such as "Residence.cesci" in Directory_Etudes. The
        ' save dialog is used only when the project has no name.
        If FileNameProject = "" Then
            If Project.InfoGen.Nom <> "" Then
                FileNameProject = Directory_Etudes & Project.InfoGen.Nom & ".cesci"
            Else
                ' Cancelling the dialog saves nothing.
                If SaveFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
                FileNameProject = SaveFileDialog.FileName
            End If

        End If
        ' Once FileNameProject is set, later saves reuse it, even if the project name is changed
        ' afterwards.
        Sauve_Project(FileNameProject)

    End Sub

    ''' <summary>
    ''' Serializes Project as XML into Filename. The StreamWriter creates or overwrites the file
    ''' before serialization starts. The Finally closes the writer even when Serialize throws, and
    ''' the exception still reaches the caller.
    ''' </summary>
    Private Sub Sauve_Project(ByVal Filename As String)
        ' Sauvegarde le projet dans Filename

        Dim writer As StreamWriter = New StreamWriter(Filename)

        ' The serializer is built from the runtime type of Project, so it covers whatever that
        ' type contains.
        Dim x As XmlSerializer = New XmlSerializer(Project.GetType())
        Try

            x.Serialize(writer, Project)

        Finally

            writer.Close()

        End Try
    End Sub

    ''' <summary>
    ''' The chosen name is used as given; cancelling the dialog saves nothing.
    ''' </summary>
    Private Sub SauvergarderSousToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles SauvergarderSousToolStripMenuItem1.Click
        ' Sauvegarde le projet dans le répertoire Etudes
        SaveFileDialog.InitialDirectory = Directory_Etudes
        If SaveFileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        FileNameProject = SaveFileDialog.FileName

        ' FileNameProject now points to the chosen file, so a later Save writes there without
        ' asking.
        Sauve_Project(FileNameProject)
    End Sub

    ''' <summary>
    ''' Reads Filename with an XmlSerializer built from the runtime type of the current Project,
    ''' then replaces Project with the result. The reader is closed in every case, and errors
    ''' propagate to the caller.
    ''' </summary>
    Private Sub Charge_Project(ByVal Filename As String)
        ' Lecture du Projet (Filename)

        Dim reader As StreamReader = New StreamReader(Filename)
        Dim x As XmlSerializer = New XmlSerializer(Project.GetType())
        Try

            Project = DirectCast(x.Deserialize(reader), Project)

        Finally

            reader.Close()

        End Try

    End Sub

    Private Sub AfficherLaideToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles AfficherLaideToolStripMenuItem.Click
        ' Both the existence check and the help call use a path relative to the current directory.
        ' The help file opens at its table of contents.
        If File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", HelpNavigator.TableOfContents)
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If

    End Sub

    Private Sub RechercheWeb_picto_Click(sender As Object, e As System.EventArgs) Handles RechercheWeb_picto.Click
        ' The embedded browser is sent to a maps search, with the Ville text appended as the
        ' query.
        WebBrowser1.Navigate("https://maps.google.fr/maps?q=" + Ville.Text)
    End Sub

End Class
