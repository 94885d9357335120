''' <summary>The calculation with the MATLAB kernel (its stand-in) and how its results are shown.</summary>
Public Class CalculTests

    ''' <summary>
    ''' Selects the results tab, then clicks the MATLAB calculation button inside Dialogues, so any
    ''' message box raised during the run is recorded and answered No; the list returned holds their
    ''' texts, and an empty list means the run raised none.
    ''' </summary>
    Public Shared Function CalculMatlab() As List(Of String)
        Return Dialogues(Sub()
                             Principal.InfoGene.SelectedTab = Principal.TabPage_Resultats
                             Principal.Matlab_Generation.PerformClick()
                         End Sub)
    End Function

    ''' <summary>
    ''' Yearly figures sit in the single row of the annual grid; column 0 is checked against a 1000
    ''' to 2000 range and column 1 against apport_solaire_ballon(12).
    ''' </summary>
    Private Shared Function Annuel(ByVal colonne As Integer) As Single
        Return CSng(Principal.DataGridResultatsAnnuels.Rows(0).Cells(colonne).Value)
    End Function

    <Fact>
    Public Sub Matlab_RemplitLesGrillesLesGraphiquesEtLeCO2()
        EtudeTests.NouvelleEtude()
        Assert.Empty(CalculMatlab())
        Dim solaire20 As Single
        Executer(Sub()
                     For mois = 0 To 11
                         For colonne = 0 To 6
                             Assert.NotEqual("", CStr(Principal.DataGridResultatsMensuels.Rows(mois).Cells(colonne).Value))
                         Next
                     Next
                     Assert.InRange(Annuel(0), 1000, 2000)
                     Assert.Equal(Principal.Resultat.apport_solaire_ballon(12), Annuel(1), 0)
                     Assert.Equal(12, Principal.ChartCapteur.Series(0).Points.Count)
                     Assert.Equal(12, Principal.ChartECS.Series(0).Points.Count)
                     Assert.NotEqual("", Principal.LabelCO2evite.Text)
                     Assert.True(Principal.AffichageRapport.Enabled AndAlso Principal.AffichageRapport2.Enabled AndAlso Principal.ExportResultat.Enabled)
                     Assert.Equal("MATLAB", Principal.NoyauCalcul)
                     solaire20 = Annuel(1)
                     ' Doubling the collector count from 20 to 40 on the program thread before the
                     ' second run must raise the yearly solar contribution read from column 1.
                     Principal.NombreCapteur.Text = "40"
                 End Sub)
        Assert.Empty(CalculMatlab())
        Executer(Sub() Assert.True(Annuel(1) > solaire20))
    End Sub

    Private Shared Function Co2Attendu(ByVal appoint As Evredex.Appoint) As Decimal
        Dim r = Principal.Resultat
        ' Efficiency combines Rpn with a term 1720 × Qp0 over the yearly theoretical demand;
        ' useful solar energy is divided by it as a percentage, times the CO2 factor, over 1000,
        ' floored. With Rpn 100 and Qp0 0, rendement is 100 and the result is
        ' EnergieSolaireUtile(12) × CO2 / 1000, floored.
        Dim rendement As Single = 1 / (1 / appoint.Rpn + 1720 * appoint.Qp0 / r.besoin_ECS_theo(12))
        Return Math.Floor(CDec(r.EnergieSolaireUtile(12) * appoint.CO2 / (rendement / 100) / 1000))
    End Function

    <Fact>
    Public Sub Affichage_PourcentagesEtCO2SelonLEnergieDAppoint()
        EtudeTests.NouvelleEtude()
        Assert.Empty(CalculMatlab())
        Executer(Sub()
                     Dim r = Principal.Resultat
                     For mois = 0 To 12
                         ' Index 12 is the yearly line, read from the annual grid; every other
                         ' month comes from the monthly grid row of the same index.
                         Dim ligne = If(mois = 12, Principal.DataGridResultatsAnnuels.Rows(0), Principal.DataGridResultatsMensuels.Rows(mois))
                         Assert.Equal(Math.Floor(r.besoin_ECS_reel(mois) / r.besoin_ECS_theo(mois) * 100), CDbl(ligne.Cells(4).Value))
                         Assert.Equal(Math.Floor(r.apport_solaire_ballon(mois) / (r.apport_solaire_ballon(mois) + r.appoint_ballon(mois)) * 100), CDbl(ligne.Cells(5).Value))
                         Assert.Equal(Math.Floor(r.EnergieSolaireUtile(mois)), CDbl(ligne.Cells(6).Value))
                     Next
                     Assert.InRange(CInt(Principal.DataGridResultatsAnnuels.Rows(0).Cells(5).Value), 1, 99)
                     Assert.Equal(Co2Attendu(Principal.Appoints(0)).ToString(), Principal.LabelCO2evite.Text)
                     ' Switching the backup energy to index 2 only takes effect in the displayed
                     ' CO2 after the next calculation run below.
                     Principal.ComboEnergieAppoint.SelectedIndex = 2
                 End Sub)
        Assert.Empty(CalculMatlab())
        Executer(Sub()
                     ' Both checks must hold, so for this energy Co2Attendu must reduce to useful
                     ' yearly energy × 180 / 1000, floored.
                     Assert.Equal(Math.Floor(CDec(Principal.Resultat.EnergieSolaireUtile(12) * 180 / 1000)).ToString(), Principal.LabelCO2evite.Text)
                     Assert.Equal(Co2Attendu(Principal.Appoints(2)).ToString(), Principal.LabelCO2evite.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Matlab_StationSansDonneesHoraires_DitQueResultatManque()
        EtudeTests.NouvelleEtude()
        ' With station index 0 the run yields no Resultat.xml: exactly one message says so, and
        ' the CO2 label is left empty.
        Executer(Sub() Principal.StationMeteo.SelectedIndex = 0)
        Dim messages = CalculMatlab()
        Assert.Single(messages)
        Assert.StartsWith("Le fichier Resultat.xml n'a pas été trouvé.", messages(0))
        Executer(Sub() Assert.Equal("", Principal.LabelCO2evite.Text))
    End Sub

End Class
