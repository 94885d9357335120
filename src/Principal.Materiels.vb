' Handles input for the main form's numeric settings: range checks on five boxes, and radio-button
' groups that choose which box of the Pertes, EchSol, EchApp and backup-heater settings is typed
' in. Each Validating handler rejects out-of-range text and keeps focus in the box, and its
' Validated partner clears the error mark once the text passes. Radio handlers grey out every box
' of a group and then reopen those of the checked option. TextChanged handlers read the typed box
' and write derived values into the greyed ones, and every handler except the validation pairs
' sets the shared ChangeBallon flag.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    Private Sub Eta0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextEta0.Validating '0.9

        ' ValidationSaisie receives the typed text, the ErreurSaisie message and the allowed
        ' bounds, here 0.5 to 0.9; sender is an Object, so Text and Select are bound at run time.
        If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0.5, 0.9) Then
            ' Cancelling keeps focus in the box until the value passes, and the text is then
            ' highlighted so new typing replaces it.
            e.Cancel = True
            sender.Select(0, sender.Text.Length())
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If

    End Sub

    Private Sub Eta0_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEta0.Validated

        ' Validated follows only a Validating that was not cancelled, so clearing the mark here
        ' removes any error left by an earlier failed attempt.
        ErrorProvider.SetError(sender, "")

    End Sub

    Private Sub A1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextA1.Validating '15

        ' Same pattern as TextEta0, with bounds 0.5 to 15.
        If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0.5, 15) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length())
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If

    End Sub

    Private Sub A1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextA1.Validated

        ErrorProvider.SetError(sender, "")

    End Sub

    Private Sub A2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextA2.Validating '0.1

        ' The lower bound here is 0.
        If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0, 0.1) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length())
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If

    End Sub

    Private Sub A2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextA2.Validated

        ErrorProvider.SetError(sender, "")

    End Sub

    Private Sub C_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextC.Validating '15 000

        ' Bounds 0.5 to 15000.
        If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0.5, 15000) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length())
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If

    End Sub

    Private Sub C_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextC.Validated

        ErrorProvider.SetError(sender, "")

    End Sub

    Private Sub B0_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextB0.Validating '0.8

        ' Bounds 0.01 to 0.8.
        If Not Utilitaires.ValidationSaisie(sender.Text, ErreurSaisie, 0.01, 0.8) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length())
            ErrorProvider.SetError(sender, ErreurSaisie)
        End If

    End Sub

    Private Sub B0_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextB0.Validated

        ErrorProvider.SetError(sender, "")

    End Sub

    Private Sub RadioPertes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioPertes_CE.CheckedChanged, RadioPertes_UA.CheckedChanged, RadioPertes_Theo.CheckedChanged, RadioPertes_CR.CheckedChanged

        ChangeBallon = True

        ' Every run greys all five boxes first, so the outcome depends only on which button is
        ' checked at that moment, whichever button raised the event.
        TextPertes_UA.Enabled = False
        TextPertes_UA.BackColor = Color.LightGray
        TextPertes_CE.Enabled = False
        TextPertes_CE.BackColor = Color.LightGray
        TextPertes_CR.Enabled = False
        TextPertes_CR.BackColor = Color.LightGray
        TextPertes_LambdaIso.Enabled = False
        TextPertes_LambdaIso.BackColor = Color.LightGray
        TextPertes_EpIso.Enabled = False
        TextPertes_EpIso.BackColor = Color.LightGray

        If RadioPertes_UA.Checked Then
            TextPertes_UA.Enabled = True
            TextPertes_UA.BackColor = Color.White
        End If
        If RadioPertes_CE.Checked Then
            TextPertes_CE.Enabled = True
            TextPertes_CE.BackColor = Color.White
        End If
        If RadioPertes_CR.Checked Then
            TextPertes_CR.Enabled = True
            TextPertes_CR.BackColor = Color.White
        End If
        ' The Theo option needs two inputs, so both the EpIso and LambdaIso boxes are reopened.
        If RadioPertes_Theo.Checked Then
            TextPertes_LambdaIso.Enabled = True
            TextPertes_LambdaIso.BackColor = Color.White
            TextPertes_EpIso.Enabled = True
            TextPertes_EpIso.BackColor = Color.White
        End If

    End Sub

    Private Sub TextPertes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextVolume.TextChanged, TextDiametre.TextChanged, TextPertes_EpIso.TextChanged, TextPertes_LambdaIso.TextChanged, TextPertes_CR.TextChanged, TextPertes_CE.TextChanged, TextPertes_UA.TextChanged

        ChangeBallon = True

        ' Only the branch of the checked radio runs: it reads that option's box and overwrites the
        ' others, and those writes raise this handler again, which recomputes from the same input.
        ' Text that does not parse, including an empty box, counts as 0, and a zero input or
        ' volume leaves the other boxes untouched.
        Dim PertesCE As Single
        Dim PertesCR As Single
        Dim Volume As Single
        Dim Diametre As Single
        Dim EpaisseurIso As Single
        Dim LambdaIso As Single
        Dim ISOs As Single
        Dim Surface As Single
        Dim Pertes As Single

        If RadioPertes_UA.Checked Then
            Try
                Pertes = Convert.ToSingle(TextPertes_UA.Text)
            Catch Erreur As System.SystemException
                Pertes = 0
            End Try
            Try
                ' The volume box value is scaled by 1000 before use, so 0.3 becomes 300.
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch Erreur As System.SystemException
                Volume = 0
            End Try
            ' Not binds tighter than And, so both values must be non-zero; negative values still
            ' pass.
            If Not Pertes = 0 And Not Volume = 0 Then
                ' Int truncates, so scaling by 100 before it and dividing after keeps two
                ' decimals: Pertes 2 gives 1080*2/10 = 216, shown as 2.16; with Volume 300 the
                ' next line gives 24*2/300*100 = 16, shown as 0.16.
                TextPertes_CE.Text = Convert.ToString(Int(1080 * Pertes / 10) / 100)
                TextPertes_CR.Text = Convert.ToString(Int(24 * Pertes / Volume * 100) / 100)
            End If
        End If

        If RadioPertes_CE.Checked Then
            Try
                PertesCE = Convert.ToSingle(TextPertes_CE.Text)
            Catch Erreur As System.SystemException
                PertesCE = 0
            End Try
            Try
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch Erreur As System.SystemException
                Volume = 0
            End Try
            If Not PertesCE = 0 And Not Volume = 0 Then
                ' PertesCE 2 gives 2/24/45*1000*100 ≈ 185.2, shown as 1.85; with Volume 300 the CR
                ' line gives about 14.8 before truncation, shown as 0.14.
                TextPertes_UA.Text = Convert.ToString(Int(PertesCE / 24 / 45 * 1000 * 100) / 100)
                TextPertes_CR.Text = Convert.ToString(Int(PertesCE / Volume / 45 * 1000 * 100) / 100)
            End If
        End If

        If RadioPertes_CR.Checked Then
            Try
                PertesCR = Convert.ToSingle(TextPertes_CR.Text)
            Catch Erreur As System.SystemException
                PertesCR = 0
            End Try
            Try
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch Erreur As System.SystemException
                Volume = 0
            End Try
            If Not PertesCR = 0 And Not Volume = 0 Then
                ' PertesCR 0.5 with Volume 300 gives UA 0.5*300/24 = 6.25 and CE 0.5*300*45/1000 =
                ' 6.75.
                TextPertes_UA.Text = Convert.ToString(Int(PertesCR * Volume / 24 * 100) / 100)
                TextPertes_CE.Text = Convert.ToString(Int(PertesCR * Volume * 45 / 1000 * 100) / 100)
            End If
        End If

        If RadioPertes_Theo.Checked Then
            Try
                EpaisseurIso = Convert.ToSingle(TextPertes_EpIso.Text)
            Catch Erreur As System.SystemException
                EpaisseurIso = 0
            End Try
            Try
                LambdaIso = Convert.ToSingle(TextPertes_LambdaIso.Text)
            Catch Erreur As System.SystemException
                LambdaIso = 0
            End Try
            Try
                Volume = Convert.ToSingle(TextVolume.Text) * 1000
            Catch Erreur As System.SystemException
                Volume = 0
            End Try
            Try
                Diametre = Convert.ToSingle(TextDiametre.Text)
            Catch Erreur As System.SystemException
                Diametre = 0
            End Try
            ' All four inputs must be non-zero; the divisions by LambdaIso, Diametre and Volume
            ' below rely on this check.
            If Not EpaisseurIso = 0 And Not LambdaIso = 0 And Not Volume = 0 And Not Diametre = 0 Then
                ' 0.1 is added to the EpIso/LambdaIso ratio before inverting; for example, 0.05
                ' and 0.04 give 1/(0.1+1.25) ≈ 0.741.
                ISOs = 1 / (0.1 + EpaisseurIso / LambdaIso)
                ' Volume/1000 restores the typed volume; with volume 0.3 and diametre 0.6 this
                ' gives 4*0.3/0.6 + 3.14159*0.36/2 ≈ 2 + 0.565 = 2.565.
                Surface = 4 * Volume / 1000 / Diametre + 3.14159 * Diametre * Diametre / 2
                ' Continuing the example, Volume 300 gives the factor 1.1 + 50/300 ≈ 1.267, so
                ' Pertes ≈ 1.267*0.741*2.565 ≈ 2.41, shown as 2.4 after truncation.
                Pertes = (1.1 + 50 / Volume) * ISOs * Surface
                TextPertes_UA.Text = Convert.ToString(Int(Pertes * 100) / 100)
                ' CE and CR are derived from the computed Pertes with the same formulas as in the
                ' UA branch.
                TextPertes_CE.Text = Convert.ToString(Int(1080 * Pertes / 10) / 100)
                TextPertes_CR.Text = Convert.ToString(Int(24 * Pertes / Volume * 100) / 100)
            End If
        End If

    End Sub

    Private Sub RadioEchSol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioEchSol_Surf.CheckedChanged, RadioEchSol_UA.CheckedChanged

        ChangeBallon = True

        ' Both boxes are greyed, then only the box of the checked option is reopened.
        TextEchSol_UA.Enabled = False
        TextEchSol_UA.BackColor = Color.LightGray
        TextEchSol_Surf.Enabled = False
        TextEchSol_Surf.BackColor = Color.LightGray
        If RadioEchSol_UA.Checked = True Then
            TextEchSol_UA.Enabled = True
            TextEchSol_UA.BackColor = Color.White
        End If
        If RadioEchSol_Surf.Checked = True Then
            TextEchSol_Surf.Enabled = True
            TextEchSol_Surf.BackColor = Color.White
        End If

    End Sub
    Private Sub TextEchSol_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEchSol_Surf.TextChanged, TextEchSol_UA.TextChanged

        ChangeBallon = True

        ' The two boxes convert with a fixed factor of 350: UA 700 puts 2 in the Surf box, and
        ' Surf 2 puts 700 in the UA box. Non-numeric or zero input leaves the other box as it is,
        ' and the write to the other box re-enters this handler, which reads only the checked
        ' option's box.
        If RadioEchSol_UA.Checked Then
            Dim EchSolUA As Single
            Try
                EchSolUA = Convert.ToSingle(TextEchSol_UA.Text)
            Catch Erreur As System.SystemException
                EchSolUA = 0
            End Try
            If Not EchSolUA = 0 Then
                TextEchSol_Surf.Text = Convert.ToString(Int(EchSolUA / 350 * 100) / 100)
            End If
        End If
        If RadioEchSol_Surf.Checked Then
            Dim EchSolSurf As Single
            Try
                EchSolSurf = Convert.ToSingle(TextEchSol_Surf.Text)
            Catch Erreur As System.SystemException
                EchSolSurf = 0
            End Try
            If Not EchSolSurf = 0 Then
                TextEchSol_UA.Text = Convert.ToString(Int(EchSolSurf * 350 * 100) / 100)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Greys and disables every input of all three backup groups, and disables the two EchApp
    ''' radios; the caller then reopens only the chosen group.
    ''' </summary>
    Private Sub Groupe_Appoint_Deselection()

        GroupBox_AppointHydrau.BackColor = Color.LightGray
        TextEchApp_UA.Enabled = False
        TextEchApp_UA.BackColor = Color.LightGray
        TextEchApp_Surf.Enabled = False
        TextEchApp_Surf.BackColor = Color.LightGray
        TextEchApp_HApp.Enabled = False
        TextEchApp_HApp.BackColor = Color.LightGray
        TextEchApp_HEchApp.Enabled = False
        TextEchApp_HEchApp.BackColor = Color.LightGray
        RadioEchApp_Surf.Enabled = False
        RadioEchApp_UA.Enabled = False

        GroupBox_AppointElec.BackColor = Color.LightGray
        TextBox_PRElec.Enabled = False
        TextBox_PRElec.BackColor = Color.LightGray
        TextBox_HRElec.Enabled = False
        TextBox_HRElec.BackColor = Color.LightGray

        GroupBox_AppointPAC.BackColor = Color.LightGray
        TextBox_HPAC_Bas.Enabled = False
        TextBox_HPAC_Bas.BackColor = Color.LightGray
        TextBox_HPAC_Haut.Enabled = False
        TextBox_HPAC_Haut.BackColor = Color.LightGray

    End Sub

    Private Sub Radio_Appoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_AppointPAC.CheckedChanged, RadioEchApp_Surf.CheckedChanged, RadioEchApp_UA.CheckedChanged, Radio_AppointElec.CheckedChanged, Radio_AppointHydrau.CheckedChanged

        ChangeBallon = True

        ' Resetting first means a switch between groups never leaves the old group's boxes open.
        ' The two EchApp radios also route here, so changing the exchanger input redoes the whole
        ' layout.
        Groupe_Appoint_Deselection()
        'Chauffages Hydraulique
        If Radio_AppointHydrau.Checked Then
            GroupBox_AppointHydrau.BackColor = Color.White
            RadioEchApp_Surf.Enabled = True
            RadioEchApp_UA.Enabled = True
            ' Within the hydraulic group only the box of the checked EchApp radio opens, while
            ' HApp and HEchApp open in any case.
            If RadioEchApp_UA.Checked Then
                TextEchApp_UA.Enabled = True
                TextEchApp_UA.BackColor = Color.White
            End If
            If RadioEchApp_Surf.Checked Then
                TextEchApp_Surf.Enabled = True
                TextEchApp_Surf.BackColor = Color.White
            End If
            TextEchApp_HApp.Enabled = True
            TextEchApp_HApp.BackColor = Color.White
            TextEchApp_HEchApp.Enabled = True
            TextEchApp_HEchApp.BackColor = Color.White
            ' The picture follows the chosen backup; if none of the three is checked, every group
            ' stays grey and the image is left unchanged.
            ImageBallon.Image = My.Resources.BallonHydrau
        End If

        'Chauffage Electrique
        If Radio_AppointElec.Checked Then
            GroupBox_AppointElec.BackColor = Color.White
            TextBox_PRElec.Enabled = True
            TextBox_PRElec.BackColor = Color.White
            TextBox_HRElec.Enabled = True
            TextBox_HRElec.BackColor = Color.White
            ImageBallon.Image = My.Resources.BallonElec
        End If

        'Pompe à chaleur
        If Radio_AppointPAC.Checked Then
            GroupBox_AppointPAC.BackColor = Color.White
            TextBox_HPAC_Bas.Enabled = True
            TextBox_HPAC_Bas.BackColor = Color.White
            TextBox_HPAC_Haut.Enabled = True
            TextBox_HPAC_Haut.BackColor = Color.White
            ImageBallon.Image = My.Resources.BallonPAC
        End If

    End Sub

    Private Sub TextEchApp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEchApp_Surf.TextChanged, TextEchApp_UA.TextChanged

        ChangeBallon = True

        ' Mirrors TextEchSol_TextChanged, using the same factor of 350 for the EchApp boxes. It
        ' runs even while the hydraulic group is greyed, since it checks only the state of the
        ' EchApp radios.
        If RadioEchApp_UA.Checked Then
            Dim EchAppUA As Single
            Try
                EchAppUA = Convert.ToSingle(TextEchApp_UA.Text)
            Catch Erreur As System.SystemException
                EchAppUA = 0
            End Try
            If Not EchAppUA = 0 Then
                TextEchApp_Surf.Text = Convert.ToString(Int(EchAppUA / 350 * 100) / 100)
            End If
        End If
        If RadioEchApp_Surf.Checked Then
            Dim EchAppSurf As Single
            Try
                EchAppSurf = Convert.ToSingle(TextEchApp_Surf.Text)
            Catch Erreur As System.SystemException
                EchAppSurf = 0
            End Try
            If Not EchAppSurf = 0 Then
                TextEchApp_UA.Text = Convert.ToString(Int(EchAppSurf * 350 * 100) / 100)
            End If
        End If

    End Sub

End Class
