' Drives the storage-tank ("Ballon") tab of the main form: it copies one entry of the Ballons list
' into the text boxes and radio buttons, and writes the boxes back either over that entry or as a
' new entry appended to the list. Each save serializes the whole Ballons list to Ballons.xml under
' Directory_Data. Two shared fields tie the handlers together: BallonAffiche holds the index of
' the entry on screen, and ChangeBallon is a dirty flag set by TextChanged handlers and cleared
' after each display or save. ComboBallon's item positions must match Ballons positions, because
' the selected index is used directly as the list index. Validating handlers bound numeric input,
' and the help icons open topics of a compiled help file.
Imports System.Xml
Imports System.Xml.Serialization
Imports System.IO
Imports System.Drawing.Drawing2D

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region "Ballon"
    ''' <summary>
    ''' Fills the tab from Ballons at ComboBallon.SelectedIndex and records that index in
    ''' BallonAffiche, which the save handler later uses. Each option group is handled the same way:
    ''' every box of the group is first disabled and greyed, then only the box or boxes matching the
    ''' stored type code are enabled, whitened and filled.
    ''' </summary>
    Private Sub Affichage_Caracteristiques_Ballon()
        '---------------------------------------------
        ' On affiche dans les textbox les caractéristiques correspondant au Ballon choisi dans ComboBallon
        '---------------------------------------------
        '------- Infos générales
        BallonAffiche = ComboBallon.SelectedIndex
        ' Every value is read through ComboBallon.SelectedIndex, so the combo's items must stay in
        ' the same order as Ballons, with no extra or missing items.
        TextFabricantBallon.Text = Ballons(ComboBallon.SelectedIndex).Fabricant
        TextModeleBallon.Text = Ballons(ComboBallon.SelectedIndex).NomBallon
        TextVolume.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Vtot)
        TextDiametre.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).DiamBallon)
        TextHauteur.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).HauteurBallon)
        '------- Pertes du réservoir
        TextPertes_UA.Enabled = False
        ' Only the LambdaIso and EpIso boxes are cleared here. The UA, CE and CR boxes keep
        ' whatever text they held for the previously shown tank, even while disabled.
        TextPertes_UA.BackColor = Color.LightGray
        TextPertes_CE.Enabled = False
        TextPertes_CE.BackColor = Color.LightGray
        TextPertes_CR.Enabled = False
        TextPertes_CR.BackColor = Color.LightGray
        TextPertes_LambdaIso.Enabled = False
        TextPertes_LambdaIso.BackColor = Color.LightGray
        TextPertes_LambdaIso.Text = ""
        TextPertes_EpIso.Enabled = False
        TextPertes_EpIso.BackColor = Color.LightGray
        TextPertes_EpIso.Text = ""
        ' Pertes_Type codes are 0 for UA, 1 for CE, 2 for CR and 3 for the LambdaIso/EpIso pair.
        ' Any other value leaves all loss boxes disabled and no loss radio button changed.
        If Ballons(ComboBallon.SelectedIndex).Pertes_Type = 0 Then
            RadioPertes_UA.Checked = True
            TextPertes_UA.Enabled = True
            TextPertes_UA.BackColor = Color.White
            TextPertes_UA.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pertes_UA)
        End If
        If Ballons(ComboBallon.SelectedIndex).Pertes_Type = 1 Then
            RadioPertes_CE.Checked = True
            TextPertes_CE.Enabled = True
            TextPertes_CE.BackColor = Color.White
            TextPertes_CE.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pertes_CE)
        End If
        If Ballons(ComboBallon.SelectedIndex).Pertes_Type = 2 Then
            RadioPertes_CR.Checked = True
            TextPertes_CR.Enabled = True
            TextPertes_CR.BackColor = Color.White
            TextPertes_CR.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pertes_CR)
        End If
        ' Type 3 is the only case that enables two boxes at once; the save handler reads those two
        ' boxes only when this radio button is checked.
        If Ballons(ComboBallon.SelectedIndex).Pertes_Type = 3 Then
            RadioPertes_Theo.Checked = True
            TextPertes_LambdaIso.Enabled = True
            TextPertes_LambdaIso.BackColor = Color.White
            TextPertes_EpIso.Enabled = True
            TextPertes_EpIso.BackColor = Color.White
            TextPertes_LambdaIso.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pertes_LambdaIso)
            TextPertes_EpIso.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pertes_EpIso)
        End If
        '---------
        TextEchSol_UA.Enabled = False
        TextEchSol_UA.BackColor = Color.LightGray
        TextEchSol_Surf.Enabled = False
        TextEchSol_Surf.BackColor = Color.LightGray
        If Ballons(ComboBallon.SelectedIndex).EchSol_Type = 0 Then
            RadioEchSol_UA.Checked = True
            TextEchSol_UA.Enabled = True
            TextEchSol_UA.BackColor = Color.White
            TextEchSol_UA.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).EchSol_UA)
        End If
        If Ballons(ComboBallon.SelectedIndex).EchSol_Type = 1 Then
            RadioEchSol_Surf.Checked = True
            TextEchSol_Surf.Enabled = True
            TextEchSol_Surf.BackColor = Color.White
            TextEchSol_Surf.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).EchSol_Surf)
        End If
        TextEchSol_HR.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).hr_Ech_Sol)
        Text_TCons_App.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).TconsAppoint)
        '------- Appoint
        Groupe_Appoint_Deselection()
        If Ballons(ComboBallon.SelectedIndex).Type_Appoint = 0 Then
            Radio_AppointHydrau.Checked = True
            GroupBox_AppointHydrau.BackColor = Color.White
            RadioEchApp_Surf.Enabled = True
            RadioEchApp_UA.Enabled = True
            ' Inside the hydraulic group, EchApp_Type chooses the same way as the other groups: 0
            ' for UA, 1 for Surf.
            If Ballons(ComboBallon.SelectedIndex).EchApp_Type = 0 Then
                RadioEchApp_UA.Checked = True
                TextEchApp_UA.Enabled = True
                TextEchApp_UA.BackColor = Color.White
                TextEchApp_UA.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).EchApp_UA)
            End If
            If Ballons(ComboBallon.SelectedIndex).EchApp_Type = 1 Then
                RadioEchApp_Surf.Checked = True
                TextEchApp_Surf.Enabled = True
                TextEchApp_Surf.BackColor = Color.White
                TextEchApp_Surf.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).EchApp_Surf)
            End If
            TextEchApp_HApp.Enabled = True
            TextEchApp_HApp.BackColor = Color.White
            ' Pos_App is shared between the hydraulic and electric cases. It appears here in
            ' TextEchApp_HApp and, for an electric tank, in TextBox_HRElec.
            TextEchApp_HApp.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pos_App)
            TextEchApp_HEchApp.Enabled = True
            TextEchApp_HEchApp.BackColor = Color.White
            TextEchApp_HEchApp.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).hr_Ech_Ap)
            ' The picture changes only when Type_Appoint is 0, 1 or 2. Any other code keeps the
            ' image of the previously shown tank.
            ImageBallon.Image = My.Resources.BallonHydrau
        End If
        If Ballons(ComboBallon.SelectedIndex).Type_Appoint = 1 Then
            Radio_AppointElec.Checked = True
            GroupBox_AppointElec.BackColor = Color.White
            TextBox_PRElec.Enabled = True
            TextBox_PRElec.BackColor = Color.White
            TextBox_PRElec.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).P_Relec)
            TextBox_HRElec.Enabled = True
            TextBox_HRElec.BackColor = Color.White
            TextBox_HRElec.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).Pos_App)
            ImageBallon.Image = My.Resources.BallonElec
        End If
        If Ballons(ComboBallon.SelectedIndex).Type_Appoint = 2 Then
            Radio_AppointPAC.Checked = True
            GroupBox_AppointPAC.BackColor = Color.White
            TextBox_HPAC_Bas.Enabled = True
            TextBox_HPAC_Bas.BackColor = Color.White
            TextBox_HPAC_Bas.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).hr_PAC_bas)
            TextBox_HPAC_Haut.Enabled = True
            TextBox_HPAC_Haut.BackColor = Color.White
            TextBox_HPAC_Haut.Text = Convert.ToString(Ballons(ComboBallon.SelectedIndex).hr_PAC_haut)
            ImageBallon.Image = My.Resources.BallonPAC
        End If
        ' Filling the boxes above fires Ballon_Changed, which sets ChangeBallon. Clearing it last
        ' makes a freshly displayed tank count as unmodified.
        ChangeBallon = False
    End Sub

    ''' <summary>
    ''' Overwrites the displayed entry of Ballons in place, then rewrites the whole catalogue file.
    ''' Choosing No changes nothing and leaves ChangeBallon as it was.
    ''' </summary>
    Private Sub EnregistreBallon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnregistreBallon.Click
        '---------------------------------------------
        ' On enregistre les nouvelles caractéristiques d'un ballon (modification d'un ballon existant)
        '---------------------------------------------
        Result = MessageBox.Show("Etes-vous sûr d'enregistrer les modifications du ballon existant ?", "Enregistrer les modifications du ballon", MessageBoxButtons.YesNo)
        ' Fields are written to the entry one at a time. If any Convert.ToSingle call throws, the
        ' fields already assigned stay changed in memory, and the file is not rewritten.
        If Result = Windows.Forms.DialogResult.Yes Then
            'Infos générales
            Ballons(BallonAffiche).Fabricant = TextFabricantBallon.Text
            Ballons(BallonAffiche).NomBallon = TextModeleBallon.Text
            Ballons(BallonAffiche).Vtot = Convert.ToSingle(TextVolume.Text)
            Ballons(BallonAffiche).DiamBallon = Convert.ToSingle(TextDiametre.Text)
            Ballons(BallonAffiche).HauteurBallon = Convert.ToSingle(TextHauteur.Text)
            'Pertes du réservoir
            If RadioPertes_UA.Checked = True Then
                Ballons(BallonAffiche).Pertes_Type = 0
            End If
            If RadioPertes_CE.Checked = True Then
                Ballons(BallonAffiche).Pertes_Type = 1
            End If
            If RadioPertes_CR.Checked = True Then
                Ballons(BallonAffiche).Pertes_Type = 2
            End If
            If RadioPertes_Theo.Checked = True Then
                Ballons(BallonAffiche).Pertes_Type = 3
            End If
            ' All three of these boxes are converted whatever loss type is chosen, so each one
            ' must hold a number, even when disabled.
            Ballons(BallonAffiche).Pertes_UA = Convert.ToSingle(TextPertes_UA.Text)
            Ballons(BallonAffiche).Pertes_CE = Convert.ToSingle(TextPertes_CE.Text)
            Ballons(BallonAffiche).Pertes_CR = Convert.ToSingle(TextPertes_CR.Text)
            ' -1 is written into the parameters of options that are not selected, here and in the
            ' hydraulic, electric and PAC branches below.
            If RadioPertes_Theo.Checked = True Then
                Ballons(BallonAffiche).Pertes_LambdaIso = Convert.ToSingle(TextPertes_LambdaIso.Text)
                Ballons(BallonAffiche).Pertes_EpIso = Convert.ToSingle(TextPertes_EpIso.Text)
            Else
                Ballons(BallonAffiche).Pertes_LambdaIso = -1
                Ballons(BallonAffiche).Pertes_EpIso = -1
            End If
            'Echangeur solaire
            If RadioEchSol_UA.Checked = True Then
                Ballons(BallonAffiche).EchSol_Type = 0
            End If
            If RadioEchSol_Surf.Checked = True Then
                Ballons(BallonAffiche).EchSol_Type = 1
            End If
            Ballons(BallonAffiche).EchSol_UA = Convert.ToSingle(TextEchSol_UA.Text)
            Ballons(BallonAffiche).EchSol_Surf = Convert.ToSingle(TextEchSol_Surf.Text)
            Ballons(BallonAffiche).hr_Ech_Sol = Convert.ToSingle(TextEchSol_HR.Text)
            'Appoint
            If Radio_AppointHydrau.Checked = True Then
                Ballons(BallonAffiche).Type_Appoint = 0
            End If
            If Radio_AppointElec.Checked = True Then
                Ballons(BallonAffiche).Type_Appoint = 1
            End If
            If Radio_AppointPAC.Checked = True Then
                Ballons(BallonAffiche).Type_Appoint = 2
            End If
            'Appoint hydraulique
            If Radio_AppointHydrau.Checked = True Then
                If RadioEchApp_UA.Checked = True Then
                    Ballons(BallonAffiche).EchApp_Type = 0
                End If
                If RadioEchApp_Surf.Checked = True Then
                    Ballons(BallonAffiche).EchApp_Type = 1
                End If
                ' Pos_App comes from TextEchApp_HApp for hydraulic and from TextBox_HRElec for
                ' electric. For a PAC tank it is not written at all.
                Ballons(BallonAffiche).Pos_App = Convert.ToSingle(TextEchApp_HApp.Text)
                Ballons(BallonAffiche).EchApp_UA = Convert.ToSingle(TextEchApp_UA.Text)
                Ballons(BallonAffiche).EchApp_Surf = Convert.ToSingle(TextEchApp_Surf.Text)
                Ballons(BallonAffiche).hr_Ech_Ap = Convert.ToSingle(TextEchApp_HEchApp.Text)
            Else
                Ballons(BallonAffiche).EchApp_UA = -1
                Ballons(BallonAffiche).EchApp_Surf = -1
            End If
            'Apoint électrique
            If Radio_AppointElec.Checked = True Then
                Ballons(BallonAffiche).Pos_App = Convert.ToSingle(TextBox_HRElec.Text)
                Ballons(BallonAffiche).P_Relec = Convert.ToSingle(TextBox_PRElec.Text)
            Else
                Ballons(BallonAffiche).P_Relec = -1
            End If
            'Apoint PAC
            If Radio_AppointPAC.Checked = True Then
                Ballons(BallonAffiche).hr_PAC_bas = Convert.ToSingle(TextBox_HPAC_Bas.Text)
                Ballons(BallonAffiche).hr_PAC_haut = Convert.ToSingle(TextBox_HPAC_Haut.Text)
            Else
                Ballons(BallonAffiche).hr_PAC_bas = -1
                Ballons(BallonAffiche).hr_PAC_haut = -1
            End If
            'Température de consigne de l'ECS
            Ballons(BallonAffiche).TconsAppoint = Convert.ToSingle(Text_TCons_App.Text)
            'Ecriture dans le fichier xml
            Dim FLUX As New StreamWriter(Directory_Data & "Ballons.xml")
            Dim mySerializerBallon As New XmlSerializer(GetType(List(Of Ballon)))
            mySerializerBallon.Serialize(FLUX, Ballons)
            FLUX.Close()
            ' The flag is reset only on the Yes path. Answering No keeps the tab marked as
            ' modified.
            ChangeBallon = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a new Ballon from the same boxes with the same rules as EnregistreBallon_Click,
    ''' without asking for confirmation. Fields this code does not assign, such as EchApp_Type for a
    ''' non-hydraulic tank, keep the Ballon defaults.
    ''' </summary>
    Private Sub EnregistreNouveauBallon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnregistreNouveauBallon.Click
        '---------------------------------------------
        ' On enregistre les nouvelles caractéristiques d'un ballon (nouveau ballon)
        '---------------------------------------------
        Dim Ballon As New Ballon
        'Infos générales
        Ballon.Fabricant = TextFabricantBallon.Text
        Ballon.NomBallon = TextModeleBallon.Text
        Ballon.Vtot = Convert.ToSingle(TextVolume.Text)
        Ballon.DiamBallon = Convert.ToSingle(TextDiametre.Text)
        Ballon.HauteurBallon = Convert.ToSingle(TextHauteur.Text)
        'Pertes du réservoir
        If RadioPertes_UA.Checked = True Then
            Ballon.Pertes_Type = 0
        End If
        If RadioPertes_CE.Checked = True Then
            Ballon.Pertes_Type = 1
        End If
        If RadioPertes_CR.Checked = True Then
            Ballon.Pertes_Type = 2
        End If
        If RadioPertes_Theo.Checked = True Then
            Ballon.Pertes_Type = 3
        End If
        Ballon.Pertes_UA = Convert.ToSingle(TextPertes_UA.Text)
        Ballon.Pertes_CE = Convert.ToSingle(TextPertes_CE.Text)
        Ballon.Pertes_CR = Convert.ToSingle(TextPertes_CR.Text)
        If RadioPertes_Theo.Checked = True Then
            Ballon.Pertes_LambdaIso = Convert.ToSingle(TextPertes_LambdaIso.Text)
            Ballon.Pertes_EpIso = Convert.ToSingle(TextPertes_EpIso.Text)
        Else
            Ballon.Pertes_LambdaIso = -1
            Ballon.Pertes_EpIso = -1
        End If
        'Echangeur solaire
        If RadioEchSol_UA.Checked = True Then
            Ballon.EchSol_Type = 0
        End If
        If RadioEchSol_Surf.Checked = True Then
            Ballon.EchSol_Type = 1
        End If
        Ballon.EchSol_UA = Convert.ToSingle(TextEchSol_UA.Text)
        Ballon.EchSol_Surf = Convert.ToSingle(TextEchSol_Surf.Text)
        Ballon.hr_Ech_Sol = Convert.ToSingle(TextEchSol_HR.Text)
        'Appoint
        If Radio_AppointHydrau.Checked = True Then
            Ballon.Type_Appoint = 0
        End If
        If Radio_AppointElec.Checked = True Then
            Ballon.Type_Appoint = 1
        End If
        If Radio_AppointPAC.Checked = True Then
            Ballon.Type_Appoint = 2
        End If
        'Appoint hydraulique
        If Radio_AppointHydrau.Checked = True Then
            If RadioEchApp_UA.Checked = True Then
                Ballon.EchApp_Type = 0
            End If
            If RadioEchApp_Surf.Checked = True Then
                Ballon.EchApp_Type = 1
            End If
            Ballon.Pos_App = Convert.ToSingle(TextEchApp_HApp.Text)
            Ballon.EchApp_UA = Convert.ToSingle(TextEchApp_UA.Text)
            Ballon.EchApp_Surf = Convert.ToSingle(TextEchApp_Surf.Text)
            Ballon.hr_Ech_Ap = Convert.ToSingle(TextEchApp_HEchApp.Text)
        Else
            Ballon.EchApp_UA = -1
            Ballon.EchApp_Surf = -1
        End If
        'Apoint électrique
        If Radio_AppointElec.Checked = True Then
            Ballon.Pos_App = Convert.ToSingle(TextBox_HRElec.Text)
            Ballon.P_Relec = Convert.ToSingle(TextBox_PRElec.Text)
        Else
            Ballon.P_Relec = -1
        End If
        'Apoint PAC
        If Radio_AppointPAC.Checked = True Then
            Ballon.hr_PAC_bas = Convert.ToSingle(TextBox_HPAC_Bas.Text)
            Ballon.hr_PAC_haut = Convert.ToSingle(TextBox_HPAC_Haut.Text)
        Else
            Ballon.hr_PAC_bas = -1
            Ballon.hr_PAC_haut = -1
        End If
        'Température de consigne de l'ECS
        Ballon.TconsAppoint = Convert.ToSingle(Text_TCons_App.Text)
        'Ajout du nouveau Ballon
        Ballon.IdBallon = Ballons.Count + 1
        Ballons.Add(Ballon)
        'Ecriture dans le fichier xml
        Dim FLUX As New StreamWriter(Directory_Data & "Ballons.xml")
        Dim mySerializerBallon As New XmlSerializer(GetType(List(Of Ballon)))
        mySerializerBallon.Serialize(FLUX, Ballons)
        FLUX.Close()
        'Affichage dans les combobox
        ComboBallon.Items.Add(Ballon.Fabricant & " : " & Ballon.NomBallon)
        ComboBallon1.Items.Add(Ballon.Fabricant & " : " & Ballon.NomBallon)
        ComboBallon2.Items.Add(Ballon.Fabricant & " : " & Ballon.NomBallon)
        ComboBallon3.Items.Add(Ballon.Fabricant & " : " & Ballon.NomBallon)
        ComboBallon4.Items.Add(Ballon.Fabricant & " : " & Ballon.NomBallon)
        ' Setting the index raises ComboBallon_SelectedIndexChanged. That handler may ask to save
        ' while BallonAffiche still holds the previously displayed index, and then displays the
        ' new entry.
        ComboBallon.SelectedIndex = Ballons.Count - 1
    End Sub
#End Region ' Ballon

#Region "Onglet-Ballons"
    ''' <summary>
    ''' Runs both on a combo selection change and when any tab is being left. On a selection change,
    ''' BallonAffiche and the boxes still describe the previous tank, so a Yes saves them to that
    ''' previous entry before the new one is displayed.
    ''' </summary>
    Private Sub ComboBallon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoGene.Deselecting, ComboBallon.SelectedIndexChanged
        '---------------------------------------------
        ' Teste si le Ballon affiché dans ComboBallon a déjà été modifié.
        '     Si oui, enregistre les modifications
        '---------------------------------------------
        If ChangeBallon = True Then
            ' A Yes here leads to a second confirmation box, shown by EnregistreBallon_Click
            ' itself.
            Result = MessageBox.Show("Le ballon a été modifié. L'enregistrer ?", "Enregistrer les modifications", MessageBoxButtons.YesNo)
            If Result = Windows.Forms.DialogResult.Yes Then
                EnregistreBallon_Click(sender, e)
            End If
        End If
        ' Cleared whatever the answer, so unsaved edits are dropped once another tank is
        ' displayed.
        ChangeBallon = False
        'Affichage les caractéristiques du ballon
        Affichage_Caracteristiques_Ballon()
    End Sub

    ''' <summary>
    ''' Only these boxes mark the tank as modified. Edits limited to TextVolume or the loss and
    ''' exchanger UA/Surf boxes leave ChangeBallon unchanged.
    ''' </summary>
    Private Sub Ballon_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextFabricantBallon.TextChanged, TextModeleBallon.TextChanged, _
    TextDiametre.TextChanged, TextHauteur.TextChanged, TextEchSol_HR.TextChanged, _
    TextBox_HPAC_Bas.TextChanged, TextBox_HPAC_Haut.TextChanged, TextBox_HRElec.TextChanged, _
    TextEchApp_HApp.TextChanged, TextEchApp_HEchApp.TextChanged, TextBox_PRElec.TextChanged, _
    Text_TCons_App.TextChanged
        ChangeBallon = True

    End Sub

    ''' <summary>
    ''' Same dirty-flag pattern for the solar collector fields, setting ChangeCapteur.
    ''' </summary>
    Private Sub Capteur_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextSE.TextChanged, TextSHT.TextChanged, _
    TextModele.TextChanged, TextFabricant.TextChanged, TextDateCertif.TextChanged, TextCertifKeymark.TextChanged, _
    TextB0.TextChanged, TextC.TextChanged, TextA2.TextChanged, TextA1.TextChanged, TextEta0.TextChanged, _
    TextTypeCapteur.TextChanged, TextDateAvisTech.TextChanged, TextAvisTechnique.TextChanged
        ChangeCapteur = True

    End Sub

    ''' <summary>
    ''' During Deselecting, SelectedIndex is still the tab being left. The reload therefore happens
    ''' only when leaving the fourth tab (index 3).
    ''' </summary>
    Private Sub InfoGene_Deselecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles InfoGene.Deselecting
        '---------------------------------------------
        ' A la sortie de l'onglet "Ballons"
        '     Charge à nouveau les fichiers de données
        '     Met à jour ComboBallon avec les valeurs des nouveaux Ballons
        '     Met à jour ComboBallon avec les valeurs des nouveaux Capteurs
        '     Met à jour les combo des ballons 1 à 4
        '---------------------------------------------
        If (Me.InfoGene.SelectedIndex = 3) Then
            'Ballon :
            Charge_Fichier_Ballon()
            'Capteurs solaires :
            Charge_Fichier_Capteur()
            'Update des combo ballons des appartements
            UpDate_Onglet()
        End If
    End Sub

    ''' <summary>
    ''' The handlers use sender late-bound (.Text, .Select), which compiles only with Option Strict
    ''' Off for this file and requires every listed control to have those members. These boxes
    ''' accept values from 0 to 1000.
    ''' </summary>
    Private Sub Ballon1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
    TextDiametre.Validating, TextVolume.Validating, TextHauteur.Validating, TextEchSol_Surf.Validating, _
    TextEchSol_UA.Validating, TextPertes_EpIso.Validating, TextPertes_LambdaIso.Validating, _
    TextPertes_UA.Validating, TextPertes_CE.Validating, TextPertes_CR.Validating, _
    TextEchApp_Surf.Validating, TextEchApp_UA.Validating, Text_TCons_App.Validating, TextBox_PRElec.Validating
        ' Cancelling keeps focus in the box until the entry passes. The text is selected so it can
        ' be retyped, and the message placed in ErreurSaisie by ValidationSaisie is shown by the
        ' ErrorProvider.
        If (Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0, 1000)) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    ''' <summary>
    ''' Validated is raised only when Validating was not cancelled, so this clears any error left
    ''' from an earlier failed attempt.
    ''' </summary>
    Private Sub Ballon1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextDiametre.Validated, TextVolume.Validated, TextHauteur.Validated, TextEchSol_Surf.Validated, _
    TextEchSol_UA.Validated, TextPertes_EpIso.Validated, TextPertes_LambdaIso.Validated, _
    TextPertes_UA.Validated, TextPertes_CE.Validated, TextPertes_CR.Validated, _
    TextEchApp_Surf.Validated, TextEchApp_UA.Validated, Text_TCons_App.Validated, TextBox_PRElec.Validated
        '------------------------------------------
        ' Supprime le message de saisie invalide de la TEXTBOX
        '-------------------------------------------
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Narrower range of 0 to 1 for the boxes that feed hr_Ech_Sol, hr_Ech_Ap, hr_PAC_bas,
    ''' hr_PAC_haut and Pos_App.
    ''' </summary>
    Private Sub Ballon2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
TextEchSol_HR.Validating, TextBox_HRElec.Validating, _
    TextEchApp_HEchApp.Validating, TextEchApp_HApp.Validating, _
     TextBox_HPAC_Haut.Validating, TextBox_HPAC_Bas.Validating
        If (Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0, 1)) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If
    End Sub

    ''' <summary>
    ''' Clears the error icon once one of the 0-to-1 boxes passes validation.
    ''' </summary>
    Private Sub Ballon2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextEchSol_HR.Validated, TextBox_HRElec.Validated, _
        TextEchApp_HEchApp.Validated, TextEchApp_HApp.Validated, _
        TextBox_HPAC_Haut.Validated, TextBox_HPAC_Bas.Validated
        '------------------------------------------
        ' Supprime le message de saisie invalide de la TEXTBOX
        '-------------------------------------------
        ErrorProvider.SetError(sender, "")
    End Sub
#End Region ' Onglet-Ballons

#Region "Menu d'aide"
    Private Sub Help_DonneesGeo_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_DonneesGeo_Picto.Click
        ' The check and ShowHelp both use a relative path, resolved against the current working
        ' directory rather than the program folder. Windows file names ignore case, so
        ' "evredex.chm" and "Evredex.chm" name the same file.
        If System.IO.File.Exists("evredex.chm") Then
            ' ShowHelp opens the help file at the named topic page inside it.
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Infos_Climat.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    ''' <summary>
    ''' Each help handler below repeats the same pattern: check for the help file, open one topic,
    ''' or show a message if the file is absent.
    ''' </summary>
    Private Sub Help_Batiment_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Batiment_Picto.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Definition_Batiment.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_TempConsigne_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_TempConsigne_Picto.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Definition_Consignes.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_CapteursSolaires_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_CapteursSolaires_Picto.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Definition_Capteurs.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the four apartment help icons, and all of them open the same topic.
    ''' </summary>
    Private Sub Help_Appartement_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Appartement1_Picto.Click, Help_Appartement2_Picto.Click, Help_Appartement3_Picto.Click, Help_Appartement4_Picto.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Definition_Appartements.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    ''' <summary>
    ''' Results help icon; it uses the same file check and opens its own topic page.
    ''' </summary>
    Private Sub Help_Matlab_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Matlab_Picto.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Resultats_Matlab.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_Rapport_Picto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Rapport_Picto.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Resultats_Rapport.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    Private Sub Help_Picto_Bilan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Picto_Bilan.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Resultats_BilanEner.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub

    ''' <summary>
    ''' Last help handler; same pattern, with the environmental results topic.
    ''' </summary>
    Private Sub Help_Picto_Environnement_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help_Picto_Environnement.Click
        If System.IO.File.Exists("evredex.chm") Then
            Help.ShowHelp(Me, "Evredex.chm", "Evredex_Onglet_Resultats_BilanEnv.html")
        Else
            MessageBox.Show("Le fichier d'aide n'a pas été trouvé.", "Aide")
        End If
    End Sub
#End Region ' Aide

End Class
