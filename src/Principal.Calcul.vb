' Checks the daily consumption and collector fields, writes a deck file of named constants from
' Project and My.Settings, runs an external simulation program and fills the shared Resultat
' record from its output. A run starts from the CalculTRNSYS button, which goes through
' Change_Projet, then the deck, then optional weather staging, then the awaited process. On exit
' code 0 the output text is cleaned into semicolon columns and read into thirteen rows of seven
' series, from which tank inflow and useful solar energy are derived. A second results path
' deserialises an XML file into Resultat instead. Both paths end in Affichage_resultats, and
' CO2_evite relies on row 12 of Resultat being filled already.
Imports System.ComponentModel
Imports System.Text
Imports System.IO
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization


Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a warning icon when the daily consumption typed for one of four dwelling types lies
    ''' more than 25% away from a base derived from that type's list index and TconsECS. ConsoBase
    ''' stays 0 when the matching list has no selection or an index above 5. That makes the range
    ''' 0..0, so any non-zero entry is flagged.
    ''' </summary>
    Private Sub ConsoRef_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ConsoRef1.Validating, ConsoRef2.Validating, ConsoRef3.Validating, ConsoRef4.Validating
        Dim ConsoBase As Single
        Dim ValMax, ValMin As Single
        Dim Conso As Single

        ' All four blocks use the same index-to-base table; only the list that is read differs.
        If sender Is ConsoRef1 Then
            Select Case TypeLogement1.SelectedIndex
                Case 0
                    ConsoBase = 0
                Case 1
                    ConsoBase = 1.2
                Case 2
                    ConsoBase = 1.4
                Case 3
                    ConsoBase = 2
                Case 4
                    ConsoBase = 2.6
                Case 5
                    ConsoBase = 3
            End Select
        End If

        If sender Is ConsoRef2 Then
            Select Case TypeLogement2.SelectedIndex
                Case 0
                    ConsoBase = 0
                Case 1
                    ConsoBase = 1.2
                Case 2
                    ConsoBase = 1.4
                Case 3
                    ConsoBase = 2
                Case 4
                    ConsoBase = 2.6
                Case 5
                    ConsoBase = 3
            End Select
        End If

        If sender Is ConsoRef3 Then
            Select Case TypeLogement3.SelectedIndex
                Case 0
                    ConsoBase = 0
                Case 1
                    ConsoBase = 1.2
                Case 2
                    ConsoBase = 1.4
                Case 3
                    ConsoBase = 2
                Case 4
                    ConsoBase = 2.6
                Case 5
                    ConsoBase = 3
            End Select
        End If

        If sender Is ConsoRef4 Then
            Select Case TypeLogement4.SelectedIndex
                Case 0
                    ConsoBase = 0
                Case 1
                    ConsoBase = 1.2
                Case 2
                    ConsoBase = 1.4
                Case 3
                    ConsoBase = 2
                Case 4
                    ConsoBase = 2.6
                Case 5
                    ConsoBase = 3
            End Select
        End If

        ' Above 30 the base is scaled by 45/(TconsECS − 15). For example, index 1 with TconsECS 55
        ' gives 1.2 × 30 × 45 / 40 = 40.5. At exactly 60 the factor is 30, the same as the other
        ' branch.
        If Project.Building.TconsECS > 30 Then
            ConsoBase = ConsoBase * 30 * 45 / (Project.Building.TconsECS - 15)
        Else
            ConsoBase = ConsoBase * 30
        End If

        ' With a base of 40.5 the accepted range is 30.375 to 50.625.
        ValMin = ConsoBase * 0.75
        ValMax = ConsoBase * 1.25

        ' Empty or non-numeric text counts as 0 l/d, as in Change_Projet.
        Single.TryParse(sender.Text, Conso)
        If sender Is ConsoRef1 Then
            ' Out of range only shows the warning icon: e.Cancel is never set, so focus is not
            ' held.
            If Conso < ValMin Or Conso > ValMax Then
                Conso1_Icon.Visible = True
                ' Adding 0.5 before Math.Floor rounds half up to whole litres, so a base of 40.5
                ' is shown as 41.
                ToolTip1.SetToolTip(Conso1_Icon, "La recommandation SOCOL est de " & Math.Floor(CDec(ConsoBase + 0.5)) & " l/j")
            Else
                Conso1_Icon.Visible = False
            End If
        ElseIf sender Is ConsoRef2 Then
            If Conso < ValMin Or Conso > ValMax Then
                Conso2_Icon.Visible = True
                ToolTip1.SetToolTip(Conso2_Icon, "La recommandation SOCOL est de " & Math.Floor(CDec(ConsoBase + 0.5)) & " l/j")
            Else
                Conso2_Icon.Visible = False
            End If
        ElseIf sender Is ConsoRef3 Then
            If Conso < ValMin Or Conso > ValMax Then
                Conso3_Icon.Visible = True
                ToolTip1.SetToolTip(Conso3_Icon, "La recommandation SOCOL est de " & Math.Floor(CDec(ConsoBase + 0.5)) & " l/j")
            Else
                Conso3_Icon.Visible = False
            End If
        ElseIf sender Is ConsoRef4 Then
            If Conso < ValMin Or Conso > ValMax Then
                Conso4_Icon.Visible = True
                ToolTip1.SetToolTip(Conso4_Icon, "La recommandation SOCOL est de " & Math.Floor(CDec(ConsoBase + 0.5)) & " l/j")
            Else
                Conso4_Icon.Visible = False
            End If
        End If
    End Sub
    Private Sub ConsoRef_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConsoRef1.Validated, ConsoRef2.Validated, ConsoRef3.Validated, ConsoRef4.Validated
        ' Runs only after a Validating pass that did not cancel, and clears any error text left on
        ' the field.
        ErrorProvider.SetError(sender, "")
    End Sub
#Region "Validation des zones consécutives au dessin SOLO"

    ''' <summary>
    ''' Accepts whole numbers from 1 to 1000 through ValidationSaisieEntier, whose message ends up
    ''' in ErreurSaisie. On failure e.Cancel keeps focus in the box and the whole text is selected
    ''' for retyping.
    ''' </summary>
    Private Sub NombreCapteur_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NombreCapteur.Validating
        If Not (ValidationSaisieEntier(sender.Text, ErreurSaisie, 1, 1000)) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, (ErreurSaisie))
        End If
    End Sub
    Private Sub NombreCapteur_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles NombreCapteur.Validated
        ErrorProvider.SetError(sender, "")
    End Sub

    ''' <summary>
    ''' Same pattern as NombreCapteur, using ValidationSaisie with bounds 0 and 90.
    ''' </summary>
    Private Sub Slope_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Slope.Validating
        If Not (ValidationSaisie(sender.Text, ErreurSaisie, 0, 90)) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, (ErreurSaisie))
        End If
    End Sub
    Private Sub Slope_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slope.Validated
        ErrorProvider.SetError(sender, "")
    End Sub
    ''' <summary>
    ''' Same pattern, using bounds −180 and 180.
    ''' </summary>
    Private Sub Azimuth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Azimuth.Validating
        If Not (ValidationSaisie(sender.Text, ErreurSaisie, -180, 180)) Then
            e.Cancel = True
            sender.Select(0, sender.Text.Length)
            ErrorProvider.SetError(sender, (ErreurSaisie))
        End If
    End Sub
    Private Sub Azimuth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Azimuth.Validated
        ErrorProvider.SetError(sender, "")
    End Sub
#End Region
    ''' <summary>
    ''' Turns the simulation's text output into Resultat: thirteen rows of seven series, then tank
    ''' inflow, solar fraction and useful solar energy for each row, before handing off to
    ''' Affichage_resultats.
    ''' </summary>
    Private Sub Affichage_resultats_TRNSYS()
        Dim intervalle As Single
        Dim i, j As Integer
        Dim valeur_resultat As Single
        Dim energie_sol_exploitable As Single
        Dim appoint_restant As Single
        '***********************************************************
        '*            ECRITURE DES RESULTATS                       *
        '***********************************************************
        FileName = Directory_Calcul & "CESCI.txt"
        FileName_Output = Directory_Calcul & "CESCI.mon"
        ' Remplacement des espaces par des point-virgules
        ChercherRemplacerFichierTexte(FileName, FileName_Output, " ", ";", Message)
        ChercherRemplacerFichierTexte(FileName_Output, FileName, ";;;;", ";", Message)
        ChercherRemplacerFichierTexte(FileName, FileName_Output, ";;;", ";", Message)
        ChercherRemplacerFichierTexte(FileName_Output, FileName, ";;", ";", Message)
        ChercherRemplacerFichierTexte(FileName, FileName_Output, ";;", ";", Message)
        ' Lecture du fichier TXT et stockage en tableau
        LectureFichierTexte(FileName_Output, Resultats, EnteteResultats, NbreResultats, NbreDataResultats, Message, 1)

        For i = 0 To 6
            For j = 0 To 12
                ' Columns 2 to 8 of rows 0 to 12 feed the seven series in turn. Int rounds down
                ' before the sign is dropped, so −3.7 becomes −4 and is stored as 4.
                valeur_resultat = Int(Convert.ToSingle(Resultats(j, i + 2)))
                If valeur_resultat < 0 Then valeur_resultat = -valeur_resultat
                If i = 0 Then Resultat.irr(j) = valeur_resultat
                If i = 1 Then Resultat.apport_solaire(j) = valeur_resultat
                If i = 2 Then Resultat.perte_tuyaux(j) = valeur_resultat
                If i = 3 Then Resultat.perte_ballon(j) = valeur_resultat
                If i = 4 Then Resultat.appoint_ballon(j) = valeur_resultat
                If i = 5 Then Resultat.besoin_ECS_reel(j) = valeur_resultat
                If i = 6 Then Resultat.besoin_ECS_theo(j) = valeur_resultat
            Next
        Next
      
        '***************************************************************
        '*  calcul de l'énergie solaire totale entrant dans le ballon  *
        '***************************************************************
        For j = 0 To 12
            ' Solar gain minus pipe loss is what reaches the tank. fsol_in is that share of all
            ' tank input; for example, 600 solar and 400 backup give 0.6.
            Resultat.apport_solaire_ballon(j) = Resultat.apport_solaire(j) - Resultat.perte_tuyaux(j)
            Resultat.fsol_in(j) = Resultat.apport_solaire_ballon(j) / (Resultat.apport_solaire_ballon(j) + Resultat.appoint_ballon(j))
        Next j


        '***************************************************************
        '*calcul de la somme des coefficients de transfert de chaleur  *
        '*entre le ballon et la salle de bain pour de l'eau à 40 °C    *
        '***************************************************************

        Dim somme_transfert_ballon As Single

        ' Each dwelling type contributes its UA_bal times its dwelling count.
        somme_transfert_ballon = Project.Logement1.UA_bal * Project.Building.NbLogement1
        somme_transfert_ballon = somme_transfert_ballon + Project.Logement2.UA_bal * Project.Building.NbLogement2
        somme_transfert_ballon = somme_transfert_ballon + Project.Logement3.UA_bal * Project.Building.NbLogement3
        somme_transfert_ballon = somme_transfert_ballon + Project.Logement4.UA_bal * Project.Building.NbLogement4


        ' With UA_bal in W/K, as the deck labels it, the sum becomes kW at half of (TconsAppoint −
        ' 18). Logement1's TconsAppoint is used for all four types. For example, 20 W/K in total
        ' at 55 gives 20 × 0.5 × 37 / 1000 = 0.37.
        somme_transfert_ballon = somme_transfert_ballon * 0.5 * (Project.Logement1.TconsAppoint - 18) / 1000
        ' Index 12 takes 8760, the sum of the twelve other intervals (7 × 744 + 672 + 4 × 720), so
        ' row 12 is scaled like the total of rows 0 to 11.
        For i = 0 To 12
            Select Case i
                Case 0, 2, 4, 6, 7, 9, 11
                    intervalle = 744
                Case 1
                    intervalle = 672
                Case 3, 5, 8, 10
                    intervalle = 720
                Case 12
                    intervalle = 8760

            End Select
            energie_sol_exploitable = somme_transfert_ballon * intervalle

            ' Backup energy left after the exploitable tank losses is floored at 0. For example,
            ' 500 backup minus 0.37 × 744 = 275.28 leaves 224.72. With a real demand of 1000,
            ' EnergieSolaireUtile is then Int(775.28) = 775.
            appoint_restant = Resultat.appoint_ballon(i) - energie_sol_exploitable
            If appoint_restant < 0 Then appoint_restant = 0
            Resultat.EnergieSolaireUtile(i) = Int(Resultat.besoin_ECS_reel(i) - appoint_restant)
        Next
        Affichage_resultats()
    End Sub
    ''' <summary>
    ''' Writes CESCI.dck as the begin resource, then a constant block built from Project and
    ''' My.Settings, then the end resource, all in the system default encoding.
    ''' </summary>
    Private Sub Ecriture_Deck_TRNSYS()
        Dim ch As String
        Dim objStream As StreamWriter

        FileName = Directory_Calcul & "CESCI.dck"
        objStream = New StreamWriter(FileName, False, System.Text.Encoding.Default)
        Try
            objStream.Write(My.Resources.begin)
            objStream.WriteLine()
            ' 66 is the number of assignment lines written below. Keep the two in step when adding
            ' or removing a constant.
            objStream.WriteLine("CONSTANT 66")
            ' CITY is written one higher than IdStation, so station 0 becomes 1.
            ch = "CITY = " & CStr(Project.Meteo.IdStation + 1)
            objStream.WriteLine(ch)
            ch = "Latitude = " & CStr(Project.Meteo.Latitude)
            objStream.WriteLine(ch)
            ch = "tav = " & CStr(Project.Meteo.TEF_Av)
            objStream.WriteLine(ch)
            ch = "dtampl = " & CStr(Project.Meteo.dtampl)
            objStream.WriteLine(ch)
            ' The surface is the per-collector SEntree times the collector count.
            ch = "Surf = " & CStr(Project.Collector.SEntree * Project.Collector.Nombre)
            objStream.WriteLine(ch)
            ch = "Slope = " & CStr(Project.Collector.Slope)
            objStream.WriteLine(ch)
            ch = "Azim = " & CStr(Project.Collector.Azim)
            objStream.WriteLine(ch)
            ch = "Eta0 = " & CStr(Project.Collector.eta0_SE)
            objStream.WriteLine(ch)
            ch = "a1 = " & CStr(Project.Collector.a1_SE)
            objStream.WriteLine(ch)
            ch = "a2 = " & CStr(Project.Collector.a2_SE)
            objStream.WriteLine(ch)
            ch = "b0 = " & CStr(Project.Collector.b0)
            objStream.WriteLine(ch)
            ch = "Capa_Col = " & CStr(Project.Collector.C_SE)
            objStream.WriteLine(ch)
            ch = "NbEtage = " & CStr(Project.Building.NbEtage)
            objStream.WriteLine(ch)
            ch = "NbLog_Palier = " & CStr(Project.Building.NbLog_Palier)
            objStream.WriteLine(ch)
            ch = "TconsECS = " & CStr(Project.Building.TconsECS)
            objStream.WriteLine(ch)
            ch = "NbF1 = " & CStr(Project.Building.NbLogement1)
            objStream.WriteLine(ch)
            ch = "NbF2 = " & CStr(Project.Building.NbLogement2)
            objStream.WriteLine(ch)
            ch = "NbF3 = " & CStr(Project.Building.NbLogement3)
            objStream.WriteLine(ch)
            ch = "NbF4 = " & CStr(Project.Building.NbLogement4)
            objStream.WriteLine(ch)
            ch = "AConsoF1 = " & CStr(Project.Logement1.ConsoRef)
            objStream.WriteLine(ch)
            ch = "AConsoF2 = " & CStr(Project.Logement2.ConsoRef)
            objStream.WriteLine(ch)
            ch = "AConsoF3 = " & CStr(Project.Logement3.ConsoRef)
            objStream.WriteLine(ch)
            ch = "AConsoF4 = " & CStr(Project.Logement4.ConsoRef)
            objStream.WriteLine(ch)
            ' Text after "!" on these lines is a deck comment carrying only the unit.
            ch = "VSol_F1 = " & CStr(Project.Logement1.Vtot) & "!m3"
            objStream.WriteLine(ch)
            ch = "VSol_F2 = " & CStr(Project.Logement2.Vtot) & "!m3"
            objStream.WriteLine(ch)
            ch = "VSol_F3 = " & CStr(Project.Logement3.Vtot) & "!m3"
            objStream.WriteLine(ch)
            ch = "VSol_F4 = " & CStr(Project.Logement4.Vtot) & "!m3"
            objStream.WriteLine(ch)
            ch = "DiamSol_F1 = " & CStr(Project.Logement1.DiamBallon) & "!m"
            objStream.WriteLine(ch)
            ch = "DiamSol_F2 = " & CStr(Project.Logement2.DiamBallon) & "!m"
            objStream.WriteLine(ch)
            ch = "DiamSol_F3 = " & CStr(Project.Logement3.DiamBallon) & "!m"
            objStream.WriteLine(ch)
            ch = "DiamSol_F4 = " & CStr(Project.Logement4.DiamBallon) & "!m"
            objStream.WriteLine(ch)
            ch = "CESol_F1 = " & CStr(Project.Logement1.UA_bal) & "!W/K"
            objStream.WriteLine(ch)
            ch = "CESol_F2 = " & CStr(Project.Logement2.UA_bal) & "!W/K"
            objStream.WriteLine(ch)
            ch = "CESol_F3 = " & CStr(Project.Logement3.UA_bal) & "!!W/K"
            objStream.WriteLine(ch)
            ch = "CESol_F4 = " & CStr(Project.Logement4.UA_bal) & "!!W/K"
            objStream.WriteLine(ch)

            ch = "PowerSol_F1SI = " & CStr(Project.Logement1.P_Relec) & "!W  "
            objStream.WriteLine(ch)
            ch = "PowerSol_F2SI = " & CStr(Project.Logement2.P_Relec) & "!W  "
            objStream.WriteLine(ch)
            ch = "PowerSol_F3SI = " & CStr(Project.Logement3.P_Relec) & "!W  "
            objStream.WriteLine(ch)
            ch = "PowerSol_F4SI = " & CStr(Project.Logement4.P_Relec) & "!W  "
            objStream.WriteLine(ch)
            ch = "PosApp_F1 = " & CStr(Project.Logement1.Pos_App)
            objStream.WriteLine(ch)
            ch = "PosApp_F2 = " & CStr(Project.Logement2.Pos_App)
            objStream.WriteLine(ch)
            ch = "PosApp_F3 = " & CStr(Project.Logement3.Pos_App)
            objStream.WriteLine(ch)
            ch = "PosApp_F4 = " & CStr(Project.Logement4.Pos_App)
            objStream.WriteLine(ch)

            ch = "hrEchSol_F1 = " & CStr(Project.Logement1.hr_Ech_Sol)
            objStream.WriteLine(ch)
            ch = "hrEchSol_F2 = " & CStr(Project.Logement2.hr_Ech_Sol)
            objStream.WriteLine(ch)
            ch = "hrEchSol_F3 = " & CStr(Project.Logement3.hr_Ech_Sol)
            objStream.WriteLine(ch)
            ch = "hrEchSol_F4 = " & CStr(Project.Logement4.hr_Ech_Sol)
            objStream.WriteLine(ch)
            ch = "hrEchApp_F1 = " & CStr(Project.Logement1.hr_Ech_Ap)
            objStream.WriteLine(ch)
            ch = "hrEchApp_F2 = " & CStr(Project.Logement2.hr_Ech_Ap)
            objStream.WriteLine(ch)
            ch = "hrEchApp_F3 = " & CStr(Project.Logement3.hr_Ech_Ap)
            objStream.WriteLine(ch)
            ch = "hrEchApp_F4 = " & CStr(Project.Logement4.hr_Ech_Ap)
            objStream.WriteLine(ch)

            ' The value is written as an expression ending in "*3.6", so the multiplication is
            ' left to the program that reads the deck.
            ch = "Kech_App_F1 = " & CStr(Project.Logement1.UA_Ech_App) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)
            ch = "Kech_App_F2 = " & CStr(Project.Logement2.UA_Ech_App) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)
            ch = "Kech_App_F3 = " & CStr(Project.Logement3.UA_Ech_App) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)
            ch = "Kech_App_F4 = " & CStr(Project.Logement4.UA_Ech_App) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)

            ch = "TypeApp_F1 = " & CStr(Project.Logement1.TypeAppoint) & " ! 0 = hydraulique, 1 = electrique"
            objStream.WriteLine(ch)
            ch = "TypeApp_F2 = " & CStr(Project.Logement2.TypeAppoint) & " ! 0 = hydraulique, 1 = electrique"
            objStream.WriteLine(ch)
            ch = "TypeApp_F3 = " & CStr(Project.Logement3.TypeAppoint) & " ! 0 = hydraulique, 1 = electrique"
            objStream.WriteLine(ch)
            ch = "TypeApp_F4 = " & CStr(Project.Logement4.TypeAppoint) & " ! 0 = hydraulique, 1 = electrique"
            objStream.WriteLine(ch)

            ch = "Kech_F1 = " & CStr(Project.Logement1.UA_Ech_Sol) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)
            ch = "Kech_F2 = " & CStr(Project.Logement2.UA_Ech_Sol) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)
            ch = "Kech_F3 = " & CStr(Project.Logement3.UA_Ech_Sol) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)
            ch = "Kech_F4 = " & CStr(Project.Logement4.UA_Ech_Sol) & "*3.6 ! 350W/m².K pour échangeur serpentin : cf SOLO"
            objStream.WriteLine(ch)

            ' TConsCombi, like the loss calculation on the results side, takes Logement1's value
            ' for every dwelling type.
            ch = "TConsCombi =" & CStr(Project.Logement1.TconsAppoint)
            objStream.WriteLine(ch)
            ch = "OnLine = " & CStr(My.Settings.TRNSYS_Online) & " ! 0=Visible   -1=Disable"
            objStream.WriteLine(ch)
            ch = "Meteo = " & CStr(My.Settings.TRNSYS_Meteo) & " ! 0=Type54   1=Type9+Type 16"
            objStream.WriteLine(ch)
            objStream.Write(My.Resources._end)
        Finally

            ' The Finally disposes the writer even when a write throws, so the deck file is
            ' released before the simulation is started.
            If Not objStream Is Nothing Then
                objStream.Dispose()
            End If
        End Try
    End Sub
    Private Sub CalculTRNSYS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculTRNSYS.Click
        Dim exitCode_mod As Integer = -1
        Dim p_TRNSYS As Process
        Dim NomRessource As String
        Dim FichierMeteo As String

        ' Change_Projet runs before the deck is written, because the deck reads its values only
        ' from Project and My.Settings.
        Change_Projet(sender, e)
        Ecriture_Deck_TRNSYS()

        Effacage_resultats()

        If My.Settings.TRNSYS_Meteo = 1 Then

            ' The resource name is the weather file name minus its last four characters, with each
            ' '-' turned into '_'. For example, "ab-cd.xyz" gives "ab_cd".
            NomRessource = Project.Meteo.fichier.Remove(Project.Meteo.fichier.Length - 4, 4)
            NomRessource = NomRessource.Replace("-", "_")
            FichierMeteo = Directory_Calcul & "meteo.txt"

            ' A weather file of the user's (1000) is copied, as for the MATLAB kernel.
            If Project.Meteo.IdStation < 1000 Then
                Using writer As StreamWriter = New StreamWriter(FichierMeteo, False, System.Text.Encoding.Default)
                    ' GetObject returns Nothing for an unknown name, and writing Nothing writes no
                    ' text, so meteo.txt would then be empty.
                    writer.Write(My.Resources.ResourceManager.GetObject(NomRessource))
                End Using
            Else
                FileCopy(Project.Meteo.fichier, FichierMeteo)
            End If

        End If

        ' The quotes keep a calculation folder containing spaces as one argument; " /n" is passed
        ' on unchanged.
        FileName = """" & Directory_Calcul & "CESCI.dck" & """ /n"


        If System.IO.File.Exists(My.Settings.TRNSYS_Exe) Then
            ' WaitForExit blocks the form's thread until the program ends. After it HasExited is
            ' true, so the exit code is always read once the program has started.
            p_TRNSYS = Process.Start(My.Settings.TRNSYS_Exe, FileName)

            p_TRNSYS.WaitForExit()

            If p_TRNSYS.HasExited Then
                exitCode_mod = p_TRNSYS.ExitCode
            End If
            p_TRNSYS.Close()
        Else
            MessageBox.Show("Le fichier TRNSYS.EXE n'a pas été trouvé.", "Fin de la simulation")
        End If


        ' If the executable was not found, exitCode_mod stays −1, so this error message follows
        ' the not-found message.
        If exitCode_mod = 0 Then
            Affichage_resultats_TRNSYS()
        Else
            MessageBox.Show("Erreur lors du calcul, vérifier les données d'entrée.", "Fin de la simulation")
        End If

        ' Report buttons, export and image captures are enabled or run whatever the outcome, using
        ' whatever the table and chart show at that point.
        AffichageRapport.Enabled = True
        AffichageRapport2.Enabled = True
        ExportResultat.Enabled = True
        CaptureImage(TableauResultats, Directory_Calcul & "tableau.wmf")
        CaptureImage(ChartCapteur, Directory_Calcul & "chart.wmf")
        If My.Settings.TRNSYS_Meteo = 0 Then
            NoyauCalcul = "TRNSYS Météo Type 54"
        Else
            NoyauCalcul = "TRNSYS Météo Type 9"
        End If
    End Sub
    ''' <summary>
    ''' Renames "item" tags to "float" and "root" to "Resultat" through two intermediate files, so
    ''' the XML matches what XmlSerializer expects for Resultat's type. It then replaces Resultat
    ''' with the deserialised object.
    ''' </summary>
    Private Sub Affichage_resultats_MATLAB()
        Dim i As Integer

        If System.IO.File.Exists(Directory_Calcul & "Resultat.xml") Then
            ChercherRemplacerFichierTexte(Directory_Calcul & "Resultat.xml", Directory_Calcul & "Resultat2.xml", "item", "float", Message)
            ChercherRemplacerFichierTexte(Directory_Calcul & "Resultat2.xml", Directory_Calcul & "Resultatter.xml", "root", "Resultat", Message)
            Dim sr As StreamReader = New StreamReader(Directory_Calcul & "Resultatter.xml")
            ' The serializer type is taken from the current Resultat instance, so Resultat must
            ' not be Nothing here.
            Dim x As New XmlSerializer(Resultat.GetType)
            Try
                Resultat = DirectCast(x.Deserialize(sr), Resultat)
            Finally
                ' The reader is closed even if deserialisation throws; the exception still
                ' propagates.
                sr.Close()
            End Try
            For i = 0 To 12
                ' Here pipe loss is derived as solar gain minus tank inflow, the reverse of the
                ' text-output path. perte_ballon is negated, whereas the text path stores absolute
                ' values.
                Resultat.perte_tuyaux(i) = Resultat.apport_solaire(i) - Resultat.apport_solaire_ballon(i)
                Resultat.perte_ballon(i) = -Resultat.perte_ballon(i)

            Next

            Affichage_resultats()
        Else

            MessageBox.Show("Le fichier Resultat.xml n'a pas été trouvé." & vbNewLine & "Le modèle MATLAB n'a pas pu écrire les résultats dans le dossier ""Calcul""." & vbNewLine & vbNewLine & "Vous ne disposez peut être pas des autorisations nécessaires en écriture dans ce dossier." & vbNewLine & "Veuillez lancer l'outil EVREDEX en tant qu'Administrateur ou l'installer dans un dossier disposant des autorisations nécessaires.", "EVREDEX - Erreur de simulation")
        End If
    End Sub
    ''' <summary>
    ''' Estimates avoided CO2 from row 12 of EnergieSolaireUtile and the Appoints entry that matches
    ''' the building's Appoint.
    ''' </summary>
    Private Sub CO2_evite()
        Dim i, appoint As Integer
        Dim CO2, Rendement As Single
        appoint = 0
        ' The last entry whose IdAppoint matches wins; with no match, index 0 is used.
        For i = 0 To Appoints.Count - 1
            If Appoints(i).IdAppoint = Project.Building.Appoint Then appoint = i
        Next
        ' Combines Rpn with Qp0, weighted by 1720 and divided by row 12 of besoin_ECS_theo. For
        ' example, Rpn 100, Qp0 0.01 and 17200 give 1 / (0.01 + 0.001) ≈ 90.9.
        Rendement = 1 / (1 / Appoints(appoint).Rpn + 1720 * Appoints(appoint).Qp0 / Resultat.besoin_ECS_theo(12))
        ' Rendement is treated as a percentage. For example, 2000 useful energy, a CO2 value of
        ' 200 and 90.9 give 2000 × 200 / 0.909 / 1000 ≈ 440.04, shown floored as 440.
        CO2 = Resultat.EnergieSolaireUtile(12) * Appoints(appoint).CO2 / (Rendement / 100) / 1000
        LabelCO2evite.Text = Math.Floor(CDec(CO2))
    End Sub


End Class
