''' <summary>The Définition de l'installation tab, and the input rules it rests on.</summary>
Public Class InstallationTests

    <Fact>
    Public Sub Batiment_EtagesConsignesEtEnergieAppoint()
        ' NouvelleEtude resets to the default study, so each value below is compared against a
        ' known starting point.
        EtudeTests.NouvelleEtude()
        Executer(Sub()
                     Principal.InfoGene.SelectedTab = Principal.TabPage_Config
                     ' Index 4 of the floor combo gives 5 floors, and index 1 of the per-landing
                     ' combo gives 2 dwellings, as the asserts on Building show.
                     Principal.NbEtageBox.SelectedIndex = 4
                     Principal.NbLog_PalierBox.SelectedIndex = 1
                     Principal.TconsECS.Text = "55"
                     Assert.True(Valider(Principal.TconsECS))
                     Assert.Equal(5, Principal.Project.Building.NbEtage)
                     Assert.Equal(2, Principal.Project.Building.NbLog_Palier)
                     Assert.Equal(55.0F, Principal.Project.Building.TconsECS)

                     ' The backup set-point is capped at 70. The test expects no ErrorProvider
                     ' message left on TConsAppoint once Refuser returns.
                     Refuser(Principal.TConsAppoint, "75", "inférieure à 70.")
                     Assert.Equal("", Principal.ErrorProvider.GetError(Principal.TConsAppoint))

                     ' Every tank of the default study has hydraulic backup: only electricity mismatches it.
                     Principal.ComboBallon3.SelectedIndex = 1
                     Principal.ComboEnergieAppoint.SelectedIndex = 2
                     Assert.Equal(3, Principal.Project.Building.Appoint)
                     Assert.Equal({True, True, False, True}, {Principal.Ballon1Icon.Visible, Principal.Ballon2Icon.Visible, Principal.Ballon3Icon.Visible, Principal.Ballon4Icon.Visible})
                     Principal.ComboEnergieAppoint.SelectedIndex = 0
                     Assert.Equal({False, False, True, False}, {Principal.Ballon1Icon.Visible, Principal.Ballon2Icon.Visible, Principal.Ballon3Icon.Visible, Principal.Ballon4Icon.Visible})
                 End Sub)
    End Sub

    <Fact>
    Public Sub Appartements_NombreTypeConsommationEtBallon()
        EtudeTests.NouvelleEtude()
        Executer(Sub()
                     Principal.InfoGene.SelectedTab = Principal.TabPage_Config
                     Principal.NbLogement1.Text = "7"
                     Assert.Equal(7, Principal.Project.Building.NbLogement1)
                     ' The type-1 dwelling count is capped at 20.
                     Refuser(Principal.NbLogement1, "21", "inférieure à 20.")

                     ' Index 0 is type Aucun. It zeroes both the count and the reference
                     ' consumption of dwelling 2, in the fields and in Project.
                     Principal.TypeLogement2.SelectedIndex = 0
                     Assert.Equal("0", Principal.NbLogement2.Text)
                     Assert.Equal("0", Principal.ConsoRef2.Text)
                     Assert.Equal("Aucun", Principal.Project.Logement2.TypeLogement)
                     Assert.Equal(0, Principal.Project.Building.NbLogement2)

                     ' Type 3 at 45 °C: 2 × 30 × 45 / 30 = 90 l/j, accepted from 67.5 to 112.5.
                     Principal.ConsoRef3.Text = "112"
                     Valider(Principal.ConsoRef3)
                     Assert.False(Principal.Conso3_Icon.Visible)
                     Principal.ConsoRef3.Text = "113"
                     Valider(Principal.ConsoRef3)
                     Assert.True(Principal.Conso3_Icon.Visible)
                     Assert.Equal("La recommandation SOCOL est de 90 l/j", Principal.ToolTip1.GetToolTip(Principal.Conso3_Icon))

                     ' Tank 1 has electric backup, so the label and value switch to resistor power
                     ' (1000 W). Tank 2 has hydraulic backup and shows its 0.8 m² and a backup
                     ' exchanger surface of 1 instead, while Project stores its 300 l as 0.3 in
                     ' Vtot.
                     Principal.ComboBallon4.SelectedIndex = 1
                     Assert.Equal("200", Principal.VolBallon4.Text)
                     Assert.Equal("1000", Principal.CaracAppoint4.Text)
                     Assert.Equal("Puissance résistance élec appoint (W) :", Principal.LabelAppoint4.Text)
                     Principal.ComboBallon4.SelectedIndex = 2
                     Assert.Equal("300", Principal.VolBallon4.Text)
                     Assert.Equal("0.8", Principal.SurfaceEchangeur4.Text)
                     Assert.Equal("1", Principal.CaracAppoint4.Text)
                     Assert.Equal("Surface Echangeur Appoint (m²) :", Principal.LabelAppoint4.Text)
                     Assert.Equal(0.3F, Principal.Project.Logement4.Vtot)
                     Assert.Equal(1.9F, Principal.Project.Logement4.UA_bal)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Capteurs_ChoixNombreInclinaisonOrientation()
        EtudeTests.NouvelleEtude()
        Executer(Sub()
                     Principal.InfoGene.SelectedTab = Principal.TabPage_Config
                     ' Collector 1 is the 2.5 m² model. It gives 50 m² for the study's starting
                     ' count, and 12 × 2.5 = 30 once the count is 12.
                     Principal.ComboNomCapteur.SelectedIndex = 1
                     Assert.Equal("0.77", Principal.Eta0.Text)
                     Assert.Equal("50", Principal.SEntreeTotale.Text)
                     Principal.NombreCapteur.Text = "12"
                     Assert.Equal("30", Principal.SEntreeTotale.Text)
                     Assert.Equal(12, Principal.Project.Collector.Nombre)

                     ' The collector count must be an integer from 1 to 1000. Slope is capped at
                     ' 90 and azimuth floored at -180.
                     Refuser(Principal.NombreCapteur, "0", "supérieure à 1.")
                     Refuser(Principal.NombreCapteur, "1001", "inférieure à 1000.")
                     Refuser(Principal.NombreCapteur, "2.5", "une valeur entière.")
                     Refuser(Principal.Slope, "91", "inférieure à 90.")
                     Refuser(Principal.Azimuth, "-181", "supérieure à -180.")
                     Principal.Slope.Text = "30"
                     Principal.Azimuth.Text = "-20"
                     ' Slope and azimuth reach Project.Collector as Single values once accepted.
                     Assert.Equal(30.0F, Principal.Project.Collector.Slope)
                     Assert.Equal(-20.0F, Principal.Project.Collector.Azim)
                     ' A count that is not a number counts as none when another field changes.
                     Principal.NombreCapteur.Text = "douze"
                     Principal.Slope.Text = "35"
                     Assert.Equal(0, Principal.Project.Collector.Nombre)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ValidationSaisie_MessagesEtBornesIncluses()
        ' Checks run in order: empty text, then non-numeric text, then each bound. Both bounds are
        ' inclusive, since 30 and 70 pass while 29.9 and 70.1 fail. The message comes back through
        ' the argument and is empty on success.
        Dim message As String = Nothing
        Assert.False(Evredex.ValidationSaisie("", message, 30, 70))
        Assert.Equal("Une valeur est requise.", message)
        Assert.False(Evredex.ValidationSaisie("4a", message, 30, 70))
        Assert.Equal("La valeur saisie n'est pas une valeur numérique correcte.", message)
        Assert.False(Evredex.ValidationSaisie("29.9", message, 30, 70))
        Assert.Equal("La valeur saisie doit être supérieure à 30.", message)
        Assert.False(Evredex.ValidationSaisie("70.1", message, 30, 70))
        Assert.Equal("La valeur saisie doit être inférieure à 70.", message)
        Assert.True(Evredex.ValidationSaisie("70", message, 30, 70))
        Assert.Equal("", message)
        Assert.True(Evredex.ValidationSaisie("30", message, 30, 70))
    End Sub

    <Fact>
    Public Sub ValidationSaisieEntier_RefuseUnDecimalDansLesBornes()
        Dim message As String = Nothing
        ' The integer version keeps the same first checks. 20.5 reports the upper bound rather
        ' than the integer rule, so the bounds are tested before integrality, while 2.5 inside the
        ' bounds gives the integer message.
        Assert.False(Evredex.ValidationSaisieEntier("", message, 0, 20))
        Assert.Equal("Une valeur est requise.", message)
        Assert.False(Evredex.ValidationSaisieEntier("deux", message, 0, 20))
        Assert.Equal("La valeur saisie n'est pas une valeur numérique correcte.", message)
        Assert.False(Evredex.ValidationSaisieEntier("-1", message, 0, 20))
        Assert.Equal("La valeur saisie doit être supérieure à 0.", message)
        Assert.False(Evredex.ValidationSaisieEntier("2.5", message, 0, 20))
        Assert.Equal("La valeur saisie doit être une valeur entière.", message)
        Assert.False(Evredex.ValidationSaisieEntier("20.5", message, 0, 20))
        Assert.Equal("La valeur saisie doit être inférieure à 20.", message)
        Assert.True(Evredex.ValidationSaisieEntier("20", message, 0, 20))
        Assert.Equal("", message)
    End Sub

    <Fact>
    Public Sub ConsommationRecommandee_SuitLeTypeEtLaConsigne()
        EtudeTests.NouvelleEtude()
        Executer(Sub()
                     Principal.InfoGene.SelectedTab = Principal.TabPage_Config
                     ' At 60 °C the factor 45 / (60 - 15) is 1: type 1 recommends 1.2 × 30 = 36 l/j.
                     Principal.TconsECS.Text = "60"
                     Principal.TypeLogement1.SelectedIndex = 1
                     ' 50 is above 1.25 × 36 = 45, the top of the accepted range, so the icon
                     ' shows.
                     Principal.ConsoRef1.Text = "50"
                     Valider(Principal.ConsoRef1)
                     Assert.True(Principal.Conso1_Icon.Visible)
                     Assert.Equal("La recommandation SOCOL est de 36 l/j", Principal.ToolTip1.GetToolTip(Principal.Conso1_Icon))
                     ' At 30 °C or below no temperature correction applies: type 5 is 3 × 30 = 90 l/j.
                     Principal.TconsECS.Text = "30"
                     ' Changing only the type and set-point still updates the tooltip once
                     ' ConsoRef1 is validated again.
                     Principal.TypeLogement1.SelectedIndex = 5
                     Valider(Principal.ConsoRef1)
                     Assert.Equal("La recommandation SOCOL est de 90 l/j", Principal.ToolTip1.GetToolTip(Principal.Conso1_Icon))
                     ' 68 lies within 90 ± 25 %, that is 67.5 to 112.5, so the icon hides.
                     Principal.ConsoRef1.Text = "68"
                     Valider(Principal.ConsoRef1)
                     Assert.False(Principal.Conso1_Icon.Visible)
                     ' An empty field counts as 0 l/j.
                     Principal.ConsoRef1.Text = ""
                     ' Counted as 0 l/j, the empty field falls below 67.5, so the icon shows
                     ' again.
                     Valider(Principal.ConsoRef1)
                     Assert.True(Principal.Conso1_Icon.Visible)
                 End Sub)
    End Sub

End Class
