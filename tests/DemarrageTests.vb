Public Class DemarrageTests

    <Fact>
    Public Sub Demarrage_RemplitLesOngletsDepuisData()
        Executer(Sub()
                     Assert.Equal(25, Principal.StationMeteo.Items.Count)
                     Assert.Equal("Chambery", Principal.StationMeteo.Text)
                     Assert.Equal("20", Principal.NombreCapteur.Text)
                     Assert.Equal(0, Principal.ComboNomCapteur.SelectedIndex)
                     Assert.Equal(0, Principal.ComboBallon1.SelectedIndex)
                     Assert.Equal("Générique : Capteur plan 2,3 m²", Principal.Project.Collector.Nom)
                     Assert.Equal("46", Principal.SEntreeTotale.Text)
                     Assert.Equal(4, Principal.InfoGene.TabPages.Count)
                 End Sub)
    End Sub

End Class
