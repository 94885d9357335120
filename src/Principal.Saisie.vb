' These event handlers copy user edits from the input controls of the main form into the shared
' Project object and mark the study as changed through ChangeEtude. Every handler first checks
' UpDate_Onglet_Info and does nothing while it is True, so filling the controls from code does not
' write back into Project. A tank or collector picked in a combo is resolved by its SelectedIndex
' into the Ballons or Capteurs arrays, and its properties are copied field by field. Change_Projet
' rebuilds the building, dwelling, weather and collector data from all controls on any edit. The
' Validating/Validated pairs enforce numeric ranges and show errors through ErrorProvider.
Imports System.ComponentModel
Imports System.DateTime
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Principal
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Modification du ballon
    ''' </summary>
    Private Sub ComboBallon4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBallon4.SelectedIndexChanged
        ' When the flag is True the handler ignores the event, so the combo can be set from code
        ' without altering Logement4.
        If UpDate_Onglet_Info = False Then
            If ComboBallon4.SelectedIndex >= 0 Then
                Project.Logement4.IdBallon = ComboBallon4.SelectedIndex
                Project.Logement4.Vtot = Ballons(ComboBallon4.SelectedIndex).Vtot
                ' The text box shows Vtot multiplied by 1000, so a tank with Vtot = 0.2 displays
                ' 200.
                VolBallon4.Text = Ballons(ComboBallon4.SelectedIndex).Vtot * 1000
                Project.Logement4.UA_Ech_Sol = Ballons(ComboBallon4.SelectedIndex).EchSol_UA
                SurfaceEchangeur4.Text = Ballons(ComboBallon4.SelectedIndex).EchSol_Surf
                Project.Logement4.UA_bal = Ballons(ComboBallon4.SelectedIndex).Pertes_UA
                ConsoEntretien4.Text = Ballons(ComboBallon4.SelectedIndex).Pertes_CE
                Project.Logement4.P_Relec = Ballons(ComboBallon4.SelectedIndex).P_Relec
                Project.Logement4.UA_Ech_App = Ballons(ComboBallon4.SelectedIndex).EchApp_UA
                ' Type_Appoint decides what the single appoint field means: 0 shows the appoint
                ' exchanger surface and 1 shows the electric resistance power. Any other value
                ' leaves both the field and its label as they were.
                If Ballons(ComboBallon4.SelectedIndex).Type_Appoint = 0 Then
                    CaracAppoint4.Text = Ballons(ComboBallon4.SelectedIndex).EchApp_Surf
                    LabelAppoint4.Text = "Surface Echangeur Appoint (m²) :"
                End If
                If Ballons(ComboBallon4.SelectedIndex).Type_Appoint = 1 Then
                    CaracAppoint4.Text = Ballons(ComboBallon4.SelectedIndex).P_Relec
                    LabelAppoint4.Text = "Puissance résistance élec appoint (W) :"
                End If
                ' The warning icon appears when this tank's appoint type differs from that of the
                ' energy chosen in ComboEnergieAppoint. The same test is repeated for all four
                ' tanks whenever the energy changes.
                If Ballons(ComboBallon4.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                    Ballon4Icon.Visible = True
                Else
                    Ballon4Icon.Visible = False
                End If
                ' Flags the study as modified after the tank data has been copied.
                ChangeEtude = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Action sur le changement d'appoint
    ''' </summary>
    Private Sub ComboEnergieAppoint_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboEnergieAppoint.SelectedIndexChanged
        ' The icon checks below run only when no programmatic update is in progress, like the
        ' assignment above them.
        If UpDate_Onglet_Info = False Then
            If ComboEnergieAppoint.SelectedIndex >= 0 Then
                ' Project stores the library's IdAppoint rather than the combo position, so the
                ' list order and the stored id can differ.
                Project.Building.Appoint = Appoints(ComboEnergieAppoint.SelectedIndex).IdAppoint
                ChangeEtude = True
            End If

            ' Each of the four tank combos is checked separately. A combo with no selection (index
            ' -1) keeps its icon in its current state.
            If ComboBallon1.SelectedIndex > -1 Then
                If Ballons(ComboBallon1.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                    Ballon1Icon.Visible = True
                Else
                    Ballon1Icon.Visible = False
                End If
            End If

            If ComboBallon2.SelectedIndex > -1 Then
                If Ballons(ComboBallon2.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                    Ballon2Icon.Visible = True
                Else
                    Ballon2Icon.Visible = False
                End If
            End If

            If ComboBallon3.SelectedIndex > -1 Then
                If Ballons(ComboBallon3.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                    Ballon3Icon.Visible = True
                Else
                    Ballon3Icon.Visible = False
                End If
            End If

            If ComboBallon4.SelectedIndex > -1 Then
                If Ballons(ComboBallon4.SelectedIndex).Type_Appoint <> Appoints(ComboEnergieAppoint.SelectedIndex).Type_Appoint Then
                    Ballon4Icon.Visible = True
                Else
                    Ballon4Icon.Visible = False
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Selection d'un capteur dans la liste
    ''' </summary>
    Private Sub ComboNomCapteur_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboNomCapteur.SelectedIndexChanged
        ' Selecting a collector copies its performance coefficients into Project.Collector and
        ' refreshes the displayed values.
        If UpDate_Onglet_Info = False Then
            If ComboNomCapteur.SelectedIndex >= 0 Then

                ' The combo position doubles as the index into the Capteurs array, so the combo
                ' items and that array must stay in the same order.
                Project.Collector.IdCollector = ComboNomCapteur.SelectedIndex
                Project.Collector.Nom = ComboNomCapteur.Items(ComboNomCapteur.SelectedIndex)

                ' The coefficients are copied into Project so later changes to the Capteurs entry
                ' do not depend on the combo staying selected.
                Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
                Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
                Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
                Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree
                Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
                Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE

                ' The text boxes are filled from Project.Collector, not from Capteurs, so they
                ' show exactly what was stored.
                Eta0.Text = Project.Collector.eta0_SE
                a1.Text = Project.Collector.a1_SE
                a2.Text = Project.Collector.a2_SE
                SEntreeUnitaire.Text = Project.Collector.SEntree
                ' Total area is the unit area times the current collector count, e.g. SEntree 2.5
                ' with Nombre 4 gives 10.
                SEntreeTotale.Text = Project.Collector.SEntree * Project.Collector.Nombre
                ChangeEtude = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Action sur le changement de nombre de capteurs
    ''' </summary>
    Private Sub NombreCapteur_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NombreCapteur.TextChanged
        ' Recomputes the total collector area whenever the count text changes.
        If UpDate_Onglet_Info = False Then
            Dim result As Double

            ' TryParse uses the current culture's number format, so the accepted decimal separator
            ' follows the user's regional settings.
            If Double.TryParse(NombreCapteur.Text, result) Then
                Project.Collector.Nombre = NombreCapteur.Text

                SEntreeTotale.Text = Project.Collector.SEntree * Project.Collector.Nombre
                ChangeEtude = True
            Else
                ' On unparsable text the total shows 0, but Project.Collector.Nombre keeps its
                ' previous value; the study is still flagged as changed.
                SEntreeTotale.Text = 0
                ChangeEtude = True
            End If
        End If
    End Sub
    ''' <summary>
    '''Toute autre modification
    ''' </summary>
    Private Sub Change_Projet(ByVal sender As Object, ByVal e As EventArgs) Handles _
        ConsoRef3.TextChanged, _
        NbLog_PalierBox.SelectedIndexChanged, _
        Adresse2.TextChanged, _
        Adresse1.TextChanged, _
        MaitreOuvrage.TextChanged, _
        EtudeRealiseePar.TextChanged, _
        ConsoRef1.TextChanged, _
        ConsoRef4.TextChanged, _
        ConsoRef2.TextChanged, _
        Azimuth.TextChanged, _
        Slope.TextChanged, _
        TConsAppoint.TextChanged, _
        NomProjet.TextChanged, Ville.TextChanged, DateTime.ValueChanged, StationMeteo.SelectedIndexChanged, NbEtageBox.SelectedIndexChanged, _
        NbLogement1.TextChanged, NbLogement2.TextChanged, NbLogement3.TextChanged, NbLogement4.TextChanged, _
        TypeLogement1.SelectedIndexChanged, TypeLogement2.SelectedIndexChanged, TypeLogement3.SelectedIndexChanged, TypeLogement4.SelectedIndexChanged, _
        TconsECS.TextChanged

        ' Any edit reloads every general, weather, building, dwelling and collector field from the
        ' controls, not just the one that changed.
        If UpDate_Onglet_Info = False Then
            Project.InfoGen.Nom = NomProjet.Text
            Project.InfoGen.Adresse1 = Adresse1.Text
            Project.InfoGen.Adresse2 = Adresse2.Text
            Project.InfoGen.Ville = Ville.Text
            Project.InfoGen.MaitreOuvrage = MaitreOuvrage.Text
            Project.InfoGen.EtudeRealiseePar = EtudeRealiseePar.Text
            ' The date is stored as the picker's display text, not as a DateTime value.
            Project.InfoGen.DateProjet = DateTime.Text


            ' Library mode copies the station record selected in StationMeteo. If neither radio
            ' button is checked, Project.Meteo is left untouched.
            If RadioButton_DonneesClimatiques_Biblio.Checked = True Then
                Project.Meteo.IdStation = StationMeteo.SelectedIndex
                Project.Meteo.Station = Meteos(StationMeteo.SelectedIndex).Station
                Project.Meteo.Latitude = Meteos(StationMeteo.SelectedIndex).Latitude
                Project.Meteo.TEF_Av = Meteos(StationMeteo.SelectedIndex).TEF_Av
                Project.Meteo.dtampl = Meteos(StationMeteo.SelectedIndex).dtampl
                Project.Meteo.fichier = Meteos(StationMeteo.SelectedIndex).fichier
                Project.Meteo.BibliothequeMeteo = Meteos(StationMeteo.SelectedIndex).BibliothequeMeteo
            End If

            ' File mode clears the station name, zeroes TEF_Av and dtampl, and takes the latitude
            ' and path from the form-level fields set when the file was chosen.
            If RadioButton_DonneesClimatiques_Fichier.Checked = True Then
                Project.Meteo.IdStation = 1000 'Indicateur : fichier météo éditable par l'utilisateur
                Project.Meteo.Station = ""
                Project.Meteo.Latitude = FichierMeteo_Latitude
                Project.Meteo.TEF_Av = 0
                Project.Meteo.dtampl = 0
                Project.Meteo.fichier = FileNameMeteo
                Project.Meteo.BibliothequeMeteo = False
                ' Called after Project.Meteo has been filled, so the check runs against the file
                ' settings just stored.
                VerificationFichierMeteo()
            End If

            ' Combo positions are zero-based, so index 0 means 1 floor and index 2 means 3 floors;
            ' the same offset applies to dwellings per landing.
            Project.Building.NbEtage = NbEtageBox.SelectedIndex + 1
            Project.Building.NbLog_Palier = NbLog_PalierBox.SelectedIndex + 1
            ' Text that cannot be converted to Single stores 0 instead of raising an error; the
            ' same fallback is used for each numeric field below.
            Try
                Project.Building.TconsECS = Convert.ToSingle(TconsECS.Text)
            Catch ex As Exception
                Project.Building.TconsECS = 0
            End Try

            ' A single appoint setpoint box feeds all four dwelling types.
            Try
                Project.Logement1.TconsAppoint = Convert.ToSingle(TConsAppoint.Text)
            Catch ex As Exception
                Project.Logement1.TconsAppoint = 0
            End Try

            ' Logements 2 to 4 copy the value just parsed for Logement1, so they never differ from
            ' it.
            Project.Logement2.TconsAppoint = Project.Logement1.TconsAppoint
            Project.Logement3.TconsAppoint = Project.Logement1.TconsAppoint
            Project.Logement4.TconsAppoint = Project.Logement1.TconsAppoint

            ' The Text string is converted implicitly to the numeric property; a conversion
            ' failure falls back to 0.
            Try
                Project.Building.NbLogement1 = NbLogement1.Text
            Catch ex As Exception
                Project.Building.NbLogement1 = 0
            End Try

            ' Read on every edit, so the stored appoint id follows the energy combo even when
            ' another control triggered the handler.
            Project.Building.Appoint = Appoints(ComboEnergieAppoint.SelectedIndex).IdAppoint


            ' The item text is stored, and the check below compares it with the literal "Aucun".
            Project.Logement1.TypeLogement = TypeLogement1.Items(TypeLogement1.SelectedIndex)
            ' Choosing "Aucun" forces the count to 0 and writes "0" into both text boxes. Those
            ' boxes also raise Change_Projet, so the handler re-runs once; it stops because the
            ' text is already "0" the second time.
            If Project.Logement1.TypeLogement = "Aucun" Then
                Project.Building.NbLogement1 = 0
                ConsoRef1.Text = Convert.ToString(0)
                NbLogement1.Text = Convert.ToString(0)
            End If
            Try
                Project.Logement1.ConsoRef = Convert.ToSingle(ConsoRef1.Text)
            Catch ex As Exception
                Project.Logement1.ConsoRef = 0
            End Try
            ' All tank parameters for this dwelling are copied from the Ballons entry at the combo
            ' index, so this combo must have a selection when the handler runs.
            Project.Logement1.IdBallon = ComboBallon1.SelectedIndex
            Project.Logement1.NomBallon = ComboBallon1.Items(ComboBallon1.SelectedIndex)
            Project.Logement1.Vtot = Ballons(ComboBallon1.SelectedIndex).Vtot
            Project.Logement1.DiamBallon = Ballons(ComboBallon1.SelectedIndex).DiamBallon
            Project.Logement1.TypeAppoint = Ballons(ComboBallon1.SelectedIndex).Type_Appoint
            Project.Logement1.UA_bal = Ballons(ComboBallon1.SelectedIndex).Pertes_UA
            Project.Logement1.Pos_App = Ballons(ComboBallon1.SelectedIndex).Pos_App
            Project.Logement1.P_Relec = Ballons(ComboBallon1.SelectedIndex).P_Relec
            Project.Logement1.hr_Ech_Sol = Ballons(ComboBallon1.SelectedIndex).hr_Ech_Sol
            Project.Logement1.hr_Ech_Ap = Ballons(ComboBallon1.SelectedIndex).hr_Ech_Ap
            Project.Logement1.UA_Ech_Sol = Ballons(ComboBallon1.SelectedIndex).EchSol_UA
            Project.Logement1.UA_Ech_App = Ballons(ComboBallon1.SelectedIndex).EchApp_UA
            Project.Logement1.hr_PAC_bas = Ballons(ComboBallon1.SelectedIndex).hr_PAC_bas
            Project.Logement1.hr_PAC_haut = Ballons(ComboBallon1.SelectedIndex).hr_PAC_haut

            ' Dwelling type 2 repeats the pattern of type 1: count, "Aucun" reset, reference
            ' consumption, then tank data.
            Try
                Project.Building.NbLogement2 = NbLogement2.Text
            Catch ex As Exception
                Project.Building.NbLogement2 = 0
            End Try


            ' As for type 1, "Aucun" zeroes the count and consumption and triggers a second pass
            ' through this handler.
            Project.Logement2.TypeLogement = TypeLogement2.Items(TypeLogement2.SelectedIndex)
            If Project.Logement2.TypeLogement = "Aucun" Then
                Project.Building.NbLogement2 = 0
                ConsoRef2.Text = Convert.ToString(0)
                NbLogement2.Text = Convert.ToString(0)
            End If
            Try
                Project.Logement2.ConsoRef = Convert.ToSingle(ConsoRef2.Text)
            Catch ex As Exception
                Project.Logement2.ConsoRef = 0
            End Try
            Project.Logement2.IdBallon = ComboBallon2.SelectedIndex
            Project.Logement2.NomBallon = ComboBallon2.Items(ComboBallon2.SelectedIndex)
            Project.Logement2.Vtot = Ballons(ComboBallon2.SelectedIndex).Vtot
            Project.Logement2.DiamBallon = Ballons(ComboBallon2.SelectedIndex).DiamBallon
            Project.Logement2.TypeAppoint = Ballons(ComboBallon2.SelectedIndex).Type_Appoint
            Project.Logement2.UA_bal = Ballons(ComboBallon2.SelectedIndex).Pertes_UA
            Project.Logement2.Pos_App = Ballons(ComboBallon2.SelectedIndex).Pos_App
            Project.Logement2.P_Relec = Ballons(ComboBallon2.SelectedIndex).P_Relec
            Project.Logement2.hr_Ech_Sol = Ballons(ComboBallon2.SelectedIndex).hr_Ech_Sol
            Project.Logement2.hr_Ech_Ap = Ballons(ComboBallon2.SelectedIndex).hr_Ech_Ap
            Project.Logement2.UA_Ech_Sol = Ballons(ComboBallon2.SelectedIndex).EchSol_UA
            Project.Logement2.UA_Ech_App = Ballons(ComboBallon2.SelectedIndex).EchApp_UA
            Project.Logement2.hr_PAC_bas = Ballons(ComboBallon2.SelectedIndex).hr_PAC_bas
            Project.Logement2.hr_PAC_haut = Ballons(ComboBallon2.SelectedIndex).hr_PAC_haut


            ' Dwelling type 3 follows the same sequence as types 1 and 2.
            Try
                Project.Building.NbLogement3 = NbLogement3.Text
            Catch ex As Exception
                Project.Building.NbLogement3 = 0
            End Try


            ' "Aucun" resets type 3 to zero dwellings and zero reference consumption.
            Project.Logement3.TypeLogement = TypeLogement3.Items(TypeLogement3.SelectedIndex)
            If Project.Logement3.TypeLogement = "Aucun" Then
                Project.Building.NbLogement3 = 0
                ConsoRef3.Text = Convert.ToString(0)
                NbLogement3.Text = Convert.ToString(0)
            End If
            Try
                Project.Logement3.ConsoRef = Convert.ToSingle(ConsoRef3.Text)
            Catch ex As Exception
                Project.Logement3.ConsoRef = 0
            End Try
            Project.Logement3.IdBallon = ComboBallon3.SelectedIndex
            Project.Logement3.NomBallon = ComboBallon3.Items(ComboBallon3.SelectedIndex)
            Project.Logement3.Vtot = Ballons(ComboBallon3.SelectedIndex).Vtot
            Project.Logement3.DiamBallon = Ballons(ComboBallon3.SelectedIndex).DiamBallon
            Project.Logement3.TypeAppoint = Ballons(ComboBallon3.SelectedIndex).Type_Appoint
            Project.Logement3.UA_bal = Ballons(ComboBallon3.SelectedIndex).Pertes_UA
            Project.Logement3.Pos_App = Ballons(ComboBallon3.SelectedIndex).Pos_App
            Project.Logement3.P_Relec = Ballons(ComboBallon3.SelectedIndex).P_Relec
            Project.Logement3.hr_Ech_Sol = Ballons(ComboBallon3.SelectedIndex).hr_Ech_Sol
            Project.Logement3.hr_Ech_Ap = Ballons(ComboBallon3.SelectedIndex).hr_Ech_Ap
            Project.Logement3.UA_Ech_Sol = Ballons(ComboBallon3.SelectedIndex).EchSol_UA
            Project.Logement3.UA_Ech_App = Ballons(ComboBallon3.SelectedIndex).EchApp_UA
            Project.Logement3.hr_PAC_bas = Ballons(ComboBallon3.SelectedIndex).hr_PAC_bas
            Project.Logement3.hr_PAC_haut = Ballons(ComboBallon3.SelectedIndex).hr_PAC_haut


            ' Dwelling type 4 follows the same sequence, using ComboBallon4, which is also handled
            ' individually by ComboBallon4_SelectedIndexChanged.
            Try
                Project.Building.NbLogement4 = NbLogement4.Text
            Catch ex As Exception
                Project.Building.NbLogement4 = 0
            End Try
            ' "Aucun" resets type 4 to zero dwellings and zero reference consumption.
            Project.Logement4.TypeLogement = TypeLogement4.Items(TypeLogement4.SelectedIndex)
            If Project.Logement4.TypeLogement = "Aucun" Then
                Project.Building.NbLogement4 = 0
                ConsoRef4.Text = Convert.ToString(0)
                NbLogement4.Text = Convert.ToString(0)
            End If
            Try
                Project.Logement4.ConsoRef = Convert.ToSingle(ConsoRef4.Text)
            Catch ex As Exception
                Project.Logement4.ConsoRef = 0
            End Try
            Project.Logement4.IdBallon = ComboBallon4.SelectedIndex
            Project.Logement4.NomBallon = ComboBallon4.Items(ComboBallon4.SelectedIndex)
            Project.Logement4.Vtot = Ballons(ComboBallon4.SelectedIndex).Vtot
            Project.Logement4.DiamBallon = Ballons(ComboBallon4.SelectedIndex).DiamBallon
            Project.Logement4.TypeAppoint = Ballons(ComboBallon4.SelectedIndex).Type_Appoint
            Project.Logement4.UA_bal = Ballons(ComboBallon4.SelectedIndex).Pertes_UA
            Project.Logement4.Pos_App = Ballons(ComboBallon4.SelectedIndex).Pos_App
            Project.Logement4.P_Relec = Ballons(ComboBallon4.SelectedIndex).P_Relec
            Project.Logement4.hr_Ech_Sol = Ballons(ComboBallon4.SelectedIndex).hr_Ech_Sol
            Project.Logement4.hr_Ech_Ap = Ballons(ComboBallon4.SelectedIndex).hr_Ech_Ap
            Project.Logement4.UA_Ech_Sol = Ballons(ComboBallon4.SelectedIndex).EchSol_UA
            Project.Logement4.UA_Ech_App = Ballons(ComboBallon4.SelectedIndex).EchApp_UA
            Project.Logement4.hr_PAC_bas = Ballons(ComboBallon4.SelectedIndex).hr_PAC_bas
            Project.Logement4.hr_PAC_haut = Ballons(ComboBallon4.SelectedIndex).hr_PAC_haut


            ' Collector data is reloaded here as in ComboNomCapteur_SelectedIndexChanged, so edits
            ' elsewhere keep Project.Collector aligned with the selected model.
            Project.Collector.IdCollector = ComboNomCapteur.SelectedIndex

            Project.Collector.Nom = ComboNomCapteur.Items(ComboNomCapteur.SelectedIndex)
            Project.Collector.eta0_SE = Capteurs(Project.Collector.IdCollector).eta0_SE
            Project.Collector.a1_SE = Capteurs(Project.Collector.IdCollector).a1_SE
            Project.Collector.a2_SE = Capteurs(Project.Collector.IdCollector).a2_SE
            Project.Collector.SEntree = Capteurs(Project.Collector.IdCollector).SEntree
            Project.Collector.b0 = Capteurs(Project.Collector.IdCollector).b0
            Project.Collector.C_SE = Capteurs(Project.Collector.IdCollector).C_SE

            ' An empty or non-numeric field counts as zero capteurs.
            Try
                Project.Collector.Nombre = NombreCapteur.Text
            Catch ex As Exception
                Project.Collector.Nombre = 0
            End Try
            ' Slope and azimuth each fall back to 0 on invalid text.
            Try
                Project.Collector.Slope = Convert.ToSingle(Slope.Text)
            Catch ex As Exception
                Project.Collector.Slope = 0
            End Try

            Try
                Project.Collector.Azim = Convert.ToSingle(Azimuth.Text)
            Catch ex As Exception
                Project.Collector.Azim = 0
            End Try

            ' Flags the study as modified once every field has been rebuilt.
            ChangeEtude = True
            ' Any edit disables the report and export buttons and hides the progress bar and
            ' kernel-loading indicator.
            AffichageRapport.Enabled = False
            AffichageRapport2.Enabled = False
            ExportResultat.Enabled = False
            ProgressBar1.Visible = False
            ChargementNoyauCalcul.Visible = False


        End If
    End Sub


    ''' <summary>
    ''' Verification de la saisie des températures de consigne d'appoint et ECS
    ''' </summary>
    Private Sub Tcons_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TConsAppoint.Validating, TconsECS.Validating

        ' The setpoint must pass ValidationSaisie with bounds 30 and 70. On failure, Cancel keeps
        ' focus in the box, and the message in ErreurSaisie is shown by ErrorProvider.
        If Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 30, 70) = False Then
            e.Cancel = True
            ' sender is typed Object, so Select and Text are late-bound calls on the text box that
            ' raised the event.
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    ''' <summary>
    ''' Setting an empty message removes the ErrorProvider icon once the value has passed
    ''' validation.
    ''' </summary>
    Private Sub Tcons_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TConsAppoint.Validated, TconsECS.Validated
        ErrorProvider.SetError(sender, "")

    End Sub


    Private Sub NbLogement_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NbLogement1.Validating, NbLogement2.Validating, NbLogement3.Validating, NbLogement4.Validating

        ' Dwelling counts must be integers accepted by ValidationSaisieEntier with bounds 0 and
        ' 20; failure cancels the focus change and highlights the whole text.
        If Utilitaires.ValidationSaisieEntier(sender.Text, ErreurSaisie, 0, 20) = False Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    ''' <summary>
    ''' Clears the error set by NbLogement_Validating once the count passes validation.
    ''' </summary>
    Private Sub NbLogement_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles NbLogement1.Validated, NbLogement2.Validated, NbLogement3.Validated, NbLogement4.Validated
        ErrorProvider.SetError(sender, "")

    End Sub


End Class
