' Fills the main window's study tabs from the shared Project structure and writes user choices
' back into it, using the Ballons, Capteurs and Appoints catalogues indexed by combo-box
' positions. UpDate_Onglet copies Project into the controls while UpDate_Onglet_Info is True, and
' the ComboBallon and climate radio handlers return early while that flag is set, so filling the
' screen does not write back into Project. Climate data comes either from a library station
' (IdStation below 1000) or from a file, which is accepted only after VerificationFichierMeteo
' reads and checks it and then marks it with IdStation 1000. The ballon, climate and file handlers
' set ChangeEtude to True when they alter the study.
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    '*****************************************************************
    '*****************************************************************
    '          SUBROUTINES ASSOCIE AU MODULE PRINCIPAL
    '*****************************************************************
    '*****************************************************************


    ' Subroutine associée au launcher principal
    '---------------------
    Private Sub UpDate_Onglet()

        ' L'update ci-dessous évite de changer les valeurs dans SPACE.ETUDE
        UpDate_Onglet_Info = True

        ' Infos Generales
        NomProjet.Text = Project.InfoGen.Nom
        ' The general information fields are copied one to one from Project.InfoGen, with no check
        ' on their content; the guard flag set just above stays True until the last line of this
        ' sub.
        Adresse1.Text = Project.InfoGen.Adresse1
        Adresse2.Text = Project.InfoGen.Adresse2
        Ville.Text = Project.InfoGen.Ville
        MaitreOuvrage.Text = Project.InfoGen.MaitreOuvrage
        EtudeRealiseePar.Text = Project.InfoGen.EtudeRealiseePar

        DateTime.Value = Project.InfoGen.DateProjet

        'Données climatiques
        If (Project.Meteo.IdStation < 1000) Then
            ' An IdStation below 1000 is a library station, and its number is used directly as the
            ' StationMeteo list position, e.g. IdStation 12 selects item 12; the file panel is
            ' hidden.
            Me.RadioButton_DonneesClimatiques_Biblio.Checked = True
            Me.StationMeteo.SelectedIndex = Project.Meteo.IdStation
            Me.StationMeteo.Visible = True
            Me.GroupBox_DonneesClimatiques_Fichier.Visible = False
        Else
            ' 1000 and above marks a climate file, the value VerificationFichierMeteo stores on
            ' success; the station list is reset to item 0 and hidden, and the file is read and
            ' checked again so the latitude, temperature and irradiation labels are refilled.
            Me.RadioButton_DonneesClimatiques_Fichier.Checked = True
            Me.StationMeteo.SelectedIndex = 0
            Me.Label_NomFichierClimatique.Text = Project.Meteo.fichier
            FileNameMeteo = Project.Meteo.fichier
            Me.StationMeteo.Visible = False
            Me.GroupBox_DonneesClimatiques_Fichier.Visible = True
            Call VerificationFichierMeteo()
        End If

        'Logement
        NbEtageBox.SelectedIndex = Project.Building.NbEtage - 1
        ' Stored counts are 1-based and list positions 0-based, hence the -1: NbLog_Palier 2
        ' selects item 1. The same shift applies to NbEtage above and to Appoint below.
        NbLog_PalierBox.SelectedIndex = Project.Building.NbLog_Palier - 1
        TconsECS.Text = Project.Building.TconsECS
        TConsAppoint.Text = Project.Logement1.TconsAppoint
        ComboEnergieAppoint.SelectedIndex = Project.Building.Appoint - 1

        'Ballonne n°1

        NbLogement1.Text = Project.Building.NbLogement1
        ' Maps the stored type text to its list position; "Aucun" also forces the dwelling count
        ' to 0 in both the box and Project. A text matching no case leaves the current selection
        ' unchanged. If this assignment changes the index, TypeLogement1_SelectedIndexChanged runs
        ' too, because that handler does not test UpDate_Onglet_Info.
        Select Case Project.Logement1.TypeLogement
            Case "Aucun"
                TypeLogement1.SelectedIndex = 0
                NbLogement1.Text = 0
                Project.Building.NbLogement1 = 0
            Case "Type 1"
                TypeLogement1.SelectedIndex = 1
            Case "Type 2"
                TypeLogement1.SelectedIndex = 2
            Case "Type 3"
                TypeLogement1.SelectedIndex = 3
            Case "Type 4"
                TypeLogement1.SelectedIndex = 4
            Case "Type 5 et plus"
                TypeLogement1.SelectedIndex = 5
        End Select
        ' ConsoRef is shown after the Select, so the box reflects Project.Logement1.ConsoRef as it
        ' stands once any TypeLogement1 handler has run.
        ConsoRef1.Text = Project.Logement1.ConsoRef

        ' IdBallon serves as the position both in ComboBallon1 and in the Ballons catalogue.
        ' ComboBallon1_SelectedIndexChanged returns at once here because the flag is set, so only
        ' the displayed text is refreshed and the tank values in Project.Logement1 stay as loaded.
        ' Vtot is shown multiplied by 1000, e.g. 0.2 appears as 200.
        ComboBallon1.SelectedIndex = Project.Logement1.IdBallon
        VolBallon1.Text = Ballons(ComboBallon1.SelectedIndex).Vtot * 1000
        SurfaceEchangeur1.Text = Ballons(ComboBallon1.SelectedIndex).EchSol_Surf
        ConsoEntretien1.Text = Ballons(ComboBallon1.SelectedIndex).Pertes_CE

        ' Type_Appoint decides what the shared appoint box shows: 0 gives the backup exchanger
        ' surface, 1 the electric resistance power; any other value leaves both the box and its
        ' label as they were.
        If Ballons(ComboBallon1.SelectedIndex).Type_Appoint = 0 Then
            CaracAppoint1.Text = Ballons(ComboBallon1.SelectedIndex).EchApp_Surf
            LabelAppoint1.Text = "Surface Echangeur Appoint (m²) :"
        End If
        If Ballons(ComboBallon1.SelectedIndex).Type_Appoint = 1 Then
            CaracAppoint1.Text = Ballons(ComboBallon1.SelectedIndex).P_Relec
            LabelAppoint1.Text = "Puissance résistance élec appoint (W) :"
        End If

        'Ballon n°2

        NbLogement2.Text = Project.Building.NbLogement2
        ' Same type mapping as for group 1, applied to the group 2 controls and Project.Logement2.
        Select Case Project.Logement2.TypeLogement
            Case "Aucun"
                TypeLogement2.SelectedIndex = 0
                NbLogement2.Text = 0
                Project.Building.NbLogement2 = 0
            Case "Type 1"
                TypeLogement2.SelectedIndex = 1
            Case "Type 2"
                TypeLogement2.SelectedIndex = 2
            Case "Type 3"
                TypeLogement2.SelectedIndex = 3
            Case "Type 4"
                TypeLogement2.SelectedIndex = 4
            Case "Type 5 et plus"
                TypeLogement2.SelectedIndex = 5
        End Select
        ConsoRef2.Text = Project.Logement2.ConsoRef

        ' As for group 1, the catalogue entry is displayed only, since ComboBallon2's handler
        ' returns while the flag is set.
        ComboBallon2.SelectedIndex = Project.Logement2.IdBallon
        VolBallon2.Text = Ballons(ComboBallon2.SelectedIndex).Vtot * 1000
        SurfaceEchangeur2.Text = Ballons(ComboBallon2.SelectedIndex).EchSol_Surf
        ConsoEntretien2.Text = Ballons(ComboBallon2.SelectedIndex).Pertes_CE

        If Ballons(ComboBallon2.SelectedIndex).Type_Appoint = 0 Then
            CaracAppoint2.Text = Ballons(ComboBallon2.SelectedIndex).EchApp_Surf
            LabelAppoint2.Text = "Surface Echangeur Appoint (m²) :"
        End If
        If Ballons(ComboBallon2.SelectedIndex).Type_Appoint = 1 Then
            CaracAppoint2.Text = Ballons(ComboBallon2.SelectedIndex).P_Relec
            LabelAppoint2.Text = "Puissance résistance élec appoint (W) :"
        End If

        'Ballon n°3

        NbLogement3.Text = Project.Building.NbLogement3
        ' Same type mapping, for group 3.
        Select Case Project.Logement3.TypeLogement
            Case "Aucun"
                TypeLogement3.SelectedIndex = 0
                NbLogement3.Text = 0
                Project.Building.NbLogement3 = 0
            Case "Type 1"
                TypeLogement3.SelectedIndex = 1
            Case "Type 2"
                TypeLogement3.SelectedIndex = 2
            Case "Type 3"
                TypeLogement3.SelectedIndex = 3
            Case "Type 4"
                TypeLogement3.SelectedIndex = 4
            Case "Type 5 et plus"
                TypeLogement3.SelectedIndex = 5
        End Select
        ConsoRef3.Text = Project.Logement3.ConsoRef

        ' Display only, from the Ballons entry at IdBallon, as for the other groups.
        ComboBallon3.SelectedIndex = Project.Logement3.IdBallon
        VolBallon3.Text = Ballons(ComboBallon3.SelectedIndex).Vtot * 1000
        SurfaceEchangeur3.Text = Ballons(ComboBallon3.SelectedIndex).EchSol_Surf
        ConsoEntretien3.Text = Ballons(ComboBallon3.SelectedIndex).Pertes_CE

        If Ballons(ComboBallon3.SelectedIndex).Type_Appoint = 0 Then
            CaracAppoint3.Text = Ballons(ComboBallon3.SelectedIndex).EchApp_Surf
            LabelAppoint3.Text = "Surface Echangeur Appoint (m²) :"
        End If
        If Ballons(ComboBallon3.SelectedIndex).Type_Appoint = 1 Then
            CaracAppoint3.Text = Ballons(ComboBallon3.SelectedIndex).P_Relec
            LabelAppoint3.Text = "Puissance résistance élec appoint (W) :"
        End If

        'Ballon n°4

        NbLogement4.Text = Project.Building.NbLogement4
        ' Same type mapping, for group 4.
        Select Case Project.Logement4.TypeLogement
            Case "Aucun"
                TypeLogement4.SelectedIndex = 0
                NbLogement4.Text = 0
                Project.Building.NbLogement4 = 0
            Case "Type 1"
                TypeLogement4.SelectedIndex = 1
            Case "Type 2"
                TypeLogement4.SelectedIndex = 2
            Case "Type 3"
                TypeLogement4.SelectedIndex = 3
            Case "Type 4"
                TypeLogement4.SelectedIndex = 4
            Case "Type 5 et plus"
                TypeLogement4.SelectedIndex = 5
        End Select
        ConsoRef4.Text = Project.Logement4.ConsoRef

        ' Group 4 tank values are shown from the Ballons entry at IdBallon in the same way.
        ComboBallon4.SelectedIndex = Project.Logement4.IdBallon
        VolBallon4.Text = Ballons(ComboBallon4.SelectedIndex).Vtot * 1000
        SurfaceEchangeur4.Text = Ballons(ComboBallon4.SelectedIndex).EchSol_Surf
        ConsoEntretien4.Text = Ballons(ComboBallon4.SelectedIndex).Pertes_CE

        If Ballons(ComboBallon4.SelectedIndex).Type_Appoint = 0 Then
            CaracAppoint4.Text = Ballons(ComboBallon4.SelectedIndex).EchApp_Surf
            LabelAppoint4.Text = "Surface Echangeur Appoint (m²) :"
        End If
        If Ballons(ComboBallon4.SelectedIndex).Type_Appoint = 1 Then
            CaracAppoint4.Text = Ballons(ComboBallon4.SelectedIndex).P_Relec
            LabelAppoint4.Text = "Puissance résistance élec appoint (W) :"
        End If

        'Caractéristique capteurs
        ComboNomCapteur.SelectedIndex = Project.Collector.IdCollector

        ' The performance coefficients and unit entry area are copied from the Capteurs entry at
        ' IdCollector, overwriting what Project held, so the catalogue wins for these fields;
        ' Nombre, Slope and Azim keep their stored values.
        Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
        Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
        Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
        Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree
        Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
        Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE

        Eta0.Text = Project.Collector.eta0_SE
        a1.Text = Project.Collector.a1_SE
        a2.Text = Project.Collector.a2_SE
        SEntreeUnitaire.Text = Project.Collector.SEntree
        ' Total area is unit area times the number of collectors, e.g. 2.3 × 4 = 9.2; it is
        ' computed for display and not stored in Project.
        SEntreeTotale.Text = Project.Collector.SEntree * Project.Collector.Nombre
        NombreCapteur.Text = Project.Collector.Nombre

        Slope.Text = Project.Collector.Slope
        Azimuth.Text = Project.Collector.Azim

        ' Cleared only after every control has been filled, so that later user selections are
        ' written back to Project again.
        UpDate_Onglet_Info = False
    End Sub

    '*********************************************************************************************
    '                           Gestion de la case "Données Climatiques"
    '*********************************************************************************************

    ' Vérif de la gestion correcte du radiobouton Donnée Climatique . Utilisation du radio_button Biblio pour affecter tout le monde via son handle
    Private Sub RadioButton_DonneesClimatiques_Changed(sender As Object, e As System.EventArgs) Handles RadioButton_DonneesClimatiques_Fichier.Click, RadioButton_DonneesClimatiques_Biblio.Click
        ' The handler is bound to Click, not CheckedChanged, so it runs only on user clicks.
        ' Choosing the library takes its selected station into Project.Meteo at once; a file
        ' source is stored only after a file passes VerificationFichierMeteo.
        If UpDate_Onglet_Info Then Return

        ' An unchecked library button means the file option was chosen: the station list is hidden
        ' and the file panel shown, but Project.Meteo keeps its previous source until a file is
        ' picked and verified.
        If Me.RadioButton_DonneesClimatiques_Biblio.Checked = False Then
            Me.StationMeteo.Visible = False
            Me.GroupBox_DonneesClimatiques_Fichier.Visible = True
            ChangeEtude = True
        Else
            Me.StationMeteo.Visible = True
            Me.GroupBox_DonneesClimatiques_Fichier.Visible = False
            ChangeEtude = True
            ' Only the library branch calls Change_Projet, forwarding this handler's own sender
            ' and arguments.
            Call Change_Projet(sender, e)
        End If
    End Sub

    ' Vérif de la conformité du fichier climatique. Subroutine appelée lors du changement de fichier dans le browser
    ' Vérif : Nombre de variables climatiques
    ' Vérif données : - taille variables ,  - unité
    '---------------------------------------
    Private Sub VerificationFichierMeteo()

        ' Thirteen slots, indexes 0 to 12, handed to LectureFichierMeteo for the variable names
        ' found in the file header.
        Dim FichierMeteo_Donnee(12) As String ' contient les variables météo disponibles dans l'en-tête du fichier
        ' The file name is always taken from Project.Meteo.fichier, so a caller must store the
        ' candidate path there before calling, as the browse button does.
        FileNameMeteo = Project.Meteo.fichier


        ' MessageMeteo is read afterwards as the status: "OK" when the file passed, otherwise one
        ' of the error keys tested below. The name, latitude, mean temperature and irradiation
        ' arguments are the fields this sub then uses for the labels and Project.Meteo.
        Call LectureFichierMeteo(FileNameMeteo, FichierMeteo_Nom, FichierMeteo_Latitude, FichierMeteo_TempExtMoy, FichierMeteo_IrradGlobTot, TableauMeteo, FichierMeteo_Donnee, NbLigneMeteo, NbColonneMeteo, MessageMeteo)

        If MessageMeteo <> "OK" Then
            ' Each known key gets its own message as the box text, with the shared non-conformity
            ' sentence as caption; an unrecognised key ends in "Erreur inconnue.". On failure this
            ' sub changes nothing in Project.
            Select Case MessageMeteo

                Case "ErreurLatitude"
                    Call MessageBox.Show("Erreur sur la latitude", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneHeure"
                    Call MessageBox.Show("Erreur sur la colonne ""Heures"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneJour"
                    Call MessageBox.Show("Erreur sur la colonne ""Jours"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneIrradGlob"
                    Call MessageBox.Show("Erreur sur la colonne ""Irradiation Globale"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneIrradDiffus"
                    Call MessageBox.Show("Erreur sur la colonne ""Irradiation Diffuse"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneTempExt"
                    Call MessageBox.Show("Erreur sur la colonne ""Température Extérieure"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneHumRelat"
                    Call MessageBox.Show("Erreur sur la colonne ""Humidité Relative"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurSurColonneTempEauFroide"
                    Call MessageBox.Show("Erreur sur la colonne ""Température Eau Froide"".", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "NombreLigneInsuffisant"
                    Call MessageBox.Show("Nombre de lignes insuffisant.", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case "ErreurFichier"
                    Call MessageBox.Show("Le nom du fichier n'existe pas", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

                Case Else
                    Call MessageBox.Show("Erreur inconnue.", "Le fichier de données météo n'est pas conforme aux spécifications requises.")

            End Select
        End If
        If MessageMeteo = "OK" Then

            ' Values are truncated downward to one decimal rather than rounded: a latitude of
            ' 45.78 gives 457.8, floored to 457, shown as 45.7; a negative value goes further
            ' down, so -3.24 shows as -3.3.
            LabelFichierMeteo_Lat.Text = Convert.ToString(Math.Floor(CDec(FichierMeteo_Latitude * 10)) / 10)
            LabelFichierMeteo_TempExt.Text = Convert.ToString(Math.Floor(CDec(FichierMeteo_TempExtMoy * 10)) / 10)
            ' Irradiation is floored to a whole number, e.g. 1234.9 shows as 1234.
            LabelFichierMeteo_Irrad.Text = Convert.ToString(Math.Floor(CDec(FichierMeteo_IrradGlobTot)))
            ' IdStation 1000 is the marker UpDate_Onglet tests to reopen the study in file mode.
            ' Station fields with no counterpart in the file are set to 0, and BibliothequeMeteo
            ' is set False.
            Project.Meteo.IdStation = 1000
            Project.Meteo.Station = FichierMeteo_Nom
            Project.Meteo.Latitude = FichierMeteo_Latitude
            Project.Meteo.Longitude = 0
            Project.Meteo.TextBase = 0
            Project.Meteo.TEF_Av = 0
            Project.Meteo.dtampl = 0
            Project.Meteo.Departement = 0
            Project.Meteo.Altitude = 0
            Project.Meteo.fichier = FileNameMeteo
            Project.Meteo.BibliothequeMeteo = False
            ChangeEtude = True
        End If

    End Sub

    ''' <summary>
    ''' Lets the user browse for a climate file; the path is stored in Project only while it is
    ''' being checked, and kept only if VerificationFichierMeteo accepts it.
    ''' </summary>
    Private Sub Button_SelectionnerFichierClimatique_Click(sender As Object, e As System.EventArgs) Handles Button_SelectionnerFichierClimatique.Click


        ' The browser is pointed at Directory_Etudes before each opening.
        OpenFileDialog_FichierClimatique.InitialDirectory = Directory_Etudes


        ' Cancelling the dialog leaves FileNameMeteo, the label and Project untouched.
        If OpenFileDialog_FichierClimatique.ShowDialog() = Windows.Forms.DialogResult.OK Then 'Fenetre d'ouverture de fichier
            FileNameMeteo = OpenFileDialog_FichierClimatique.FileName


            ' The previous path is saved because the candidate must be written into
            ' Project.Meteo.fichier first, where VerificationFichierMeteo reads it.
            Dim FichierPrecedent As String = Project.Meteo.fichier
            Project.Meteo.fichier = FileNameMeteo   'Mis a jour du nom du fichier dans l'étude
            ' The label shows only the file name without its folder, while Project keeps the full
            ' path from FileName.
            Me.Label_NomFichierClimatique.Text = OpenFileDialog_FichierClimatique.SafeFileName 'MAJ du label correspondant dans la fenetre principal

            Call VerificationFichierMeteo()
            ' A rejected file leaves the study's climate as it was.
            If MessageMeteo <> "OK" Then Project.Meteo.fichier = FichierPrecedent

        End If
    End Sub

    ''' <summary>
    ''' Choosing index 0 ("Aucun") empties dwelling group 1: count and reference consumption are
    ''' zeroed in Project and in the boxes. Any other choice changes nothing here, and ChangeEtude
    ''' is not set.
    ''' </summary>
    Private Sub TypeLogement1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeLogement1.SelectedIndexChanged
        If TypeLogement1.SelectedIndex = 0 Then
            Project.Building.NbLogement1 = 0 'On change la valeur dans la structure Project.
            Project.Logement1.ConsoRef = 0
            NbLogement1.Text = 0
            ConsoRef1.Text = 0
            ' Update() repaints the two boxes at once instead of waiting for the next paint cycle.
            NbLogement1.Update()
            ConsoRef1.Update()
        End If
    End Sub

    '--------------
    ' Type de Logement pour remettre le nombre de logement par defaut à  0
    '--------------
    Private Sub TypeLogement2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeLogement2.SelectedIndexChanged
        ' Same reset as for group 1, applied to group 2.
        If TypeLogement2.SelectedIndex = 0 Then
            Project.Building.NbLogement2 = 0
            Project.Logement2.ConsoRef = 0
            NbLogement2.Text = 0
            ConsoRef2.Text = 0
            NbLogement2.Update()
            ConsoRef2.Update()
        End If
    End Sub
    ''' <summary>
    ''' Same reset, for group 3.
    ''' </summary>
    Private Sub TypeLogement3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeLogement3.SelectedIndexChanged
        If TypeLogement3.SelectedIndex = 0 Then
            Project.Building.NbLogement3 = 0
            Project.Logement3.ConsoRef = 0
            NbLogement3.Text = 0
            ConsoRef3.Text = 0
            NbLogement3.Update()
            ConsoRef3.Update()
        End If
    End Sub

    ''' <summary>
    ''' Same reset, for group 4.
    ''' </summary>
    Private Sub TypeLogement4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeLogement4.SelectedIndexChanged
        If TypeLogement4.SelectedIndex = 0 Then
            Project.Building.NbLogement4 = 0
            Project.Logement4.ConsoRef = 0
            NbLogement4.Text = 0
            ConsoRef4.Text = 0
            NbLogement4.Update()
            ConsoRef4.Update()
        End If
    End Sub

    ' Changement des caractéristiques du ballon.

    Private Sub ComboBallon1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBallon1.SelectedIndexChanged
        ' Returns while UpDate_Onglet is filling the tab, so loading a project does not overwrite
        ' Project.Logement1 from the catalogue.
        If UpDate_Onglet_Info Then Return
        ' SelectedIndex is -1 when nothing is selected; that case is ignored instead of being used
        ' as a catalogue index.
        If ComboBallon1.SelectedIndex >= 0 Then
            ' A user choice copies the catalogue entry into Project.Logement1: position, volume,
            ' solar exchanger UA, tank loss UA, and both resistance power and backup exchanger UA
            ' whatever backup type the tank has.
            Project.Logement1.IdBallon = ComboBallon1.SelectedIndex
            Project.Logement1.Vtot = Ballons(ComboBallon1.SelectedIndex).Vtot
            VolBallon1.Text = Ballons(ComboBallon1.SelectedIndex).Vtot * 1000

            Project.Logement1.UA_Ech_Sol = Ballons(ComboBallon1.SelectedIndex).EchSol_UA
            SurfaceEchangeur1.Text = Ballons(ComboBallon1.SelectedIndex).EchSol_Surf

            Project.Logement1.UA_bal = Ballons(ComboBallon1.SelectedIndex).Pertes_UA
            ConsoEntretien1.Text = Ballons(ComboBallon1.SelectedIndex).Pertes_CE

            Project.Logement1.P_Relec = Ballons(ComboBallon1.SelectedIndex).P_Relec
            Project.Logement1.UA_Ech_App = Ballons(ComboBallon1.SelectedIndex).EchApp_UA

            If Ballons(ComboBallon1.SelectedIndex).Type_Appoint = 0 Then
                CaracAppoint1.Text = Ballons(ComboBallon1.SelectedIndex).EchApp_Surf
                LabelAppoint1.Text = "Surface Echangeur Appoint (m²) :"
            End If
            If Ballons(ComboBallon1.SelectedIndex).Type_Appoint = 1 Then
                CaracAppoint1.Text = Ballons(ComboBallon1.SelectedIndex).P_Relec
                LabelAppoint1.Text = "Puissance résistance élec appoint (W) :"
            End If

            ' The warning icon shows when the tank's backup type differs from that of the energy
            ' chosen in ComboEnergieAppoint, e.g. an exchanger tank (type 0) with an energy whose
            ' Appoints entry has type 1.
            If Ballons(ComboBallon1.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                Ballon1Icon.Visible = True
            Else
                Ballon1Icon.Visible = False
            End If
            ChangeEtude = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen catalogue tank into Project.Logement2 and refreshes its boxes, exactly as
    ''' the group 1 handler does.
    ''' </summary>
    Private Sub ComboBallon2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBallon2.SelectedIndexChanged
        If UpDate_Onglet_Info Then Return
        If ComboBallon2.SelectedIndex >= 0 Then
            Project.Logement2.IdBallon = ComboBallon2.SelectedIndex
            Project.Logement2.Vtot = Ballons(ComboBallon2.SelectedIndex).Vtot
            VolBallon2.Text = Ballons(ComboBallon2.SelectedIndex).Vtot * 1000

            Project.Logement2.UA_Ech_Sol = Ballons(ComboBallon2.SelectedIndex).EchSol_UA
            SurfaceEchangeur2.Text = Ballons(ComboBallon2.SelectedIndex).EchSol_Surf

            Project.Logement2.UA_bal = Ballons(ComboBallon2.SelectedIndex).Pertes_UA
            ConsoEntretien2.Text = Ballons(ComboBallon2.SelectedIndex).Pertes_CE

            Project.Logement2.P_Relec = Ballons(ComboBallon2.SelectedIndex).P_Relec
            Project.Logement2.UA_Ech_App = Ballons(ComboBallon2.SelectedIndex).EchApp_UA

            ' The two backup types are tested in the reverse order from group 1; they exclude each
            ' other, so the outcome is the same.
            If Ballons(ComboBallon2.SelectedIndex).Type_Appoint = 1 Then
                CaracAppoint2.Text = Ballons(ComboBallon2.SelectedIndex).P_Relec
                LabelAppoint2.Text = "Puissance résistance élec appoint (W) :"
            End If

            If Ballons(ComboBallon2.SelectedIndex).Type_Appoint = 0 Then
                CaracAppoint2.Text = Ballons(ComboBallon2.SelectedIndex).EchApp_Surf
                LabelAppoint2.Text = "Surface Echangeur Appoint (m²) :"
            End If

            If Ballons(ComboBallon2.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                Ballon2Icon.Visible = True
            Else
                Ballon2Icon.Visible = False
            End If
            ChangeEtude = True
        End If
    End Sub

    ''' <summary>
    ''' Same write-back for group 3 into Project.Logement3, skipped while the tab is being filled.
    ''' </summary>
    Private Sub ComboBallon3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBallon3.SelectedIndexChanged
        If UpDate_Onglet_Info Then Return

        If ComboBallon3.SelectedIndex >= 0 Then
            Project.Logement3.IdBallon = ComboBallon3.SelectedIndex
            Project.Logement3.Vtot = Ballons(ComboBallon3.SelectedIndex).Vtot
            VolBallon3.Text = Ballons(ComboBallon3.SelectedIndex).Vtot * 1000

            Project.Logement3.UA_Ech_Sol = Ballons(ComboBallon3.SelectedIndex).EchSol_UA
            SurfaceEchangeur3.Text = Ballons(ComboBallon3.SelectedIndex).EchSol_Surf

            Project.Logement3.UA_bal = Ballons(ComboBallon3.SelectedIndex).Pertes_UA
            ConsoEntretien3.Text = Ballons(ComboBallon3.SelectedIndex).Pertes_CE

            Project.Logement3.P_Relec = Ballons(ComboBallon3.SelectedIndex).P_Relec
            Project.Logement3.UA_Ech_App = Ballons(ComboBallon3.SelectedIndex).EchApp_UA


            If Ballons(ComboBallon3.SelectedIndex).Type_Appoint = 0 Then
                CaracAppoint3.Text = Ballons(ComboBallon3.SelectedIndex).EchApp_Surf
                LabelAppoint3.Text = "Surface Echangeur Appoint (m²) :"
            End If
            If Ballons(ComboBallon3.SelectedIndex).Type_Appoint = 1 Then
                CaracAppoint3.Text = Ballons(ComboBallon3.SelectedIndex).P_Relec
                LabelAppoint3.Text = "Puissance résistance élec appoint (W) :"
            End If

            ' Compares with the backup energy's type to show or hide the group 3 warning icon.
            If Ballons(ComboBallon3.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                Ballon3Icon.Visible = True
            Else
                Ballon3Icon.Visible = False
            End If
            ChangeEtude = True
        End If
    End Sub

End Class
