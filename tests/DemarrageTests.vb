''' <summary>
''' Checks, on the program thread reached through Executer, what a newly created main window shows
''' once displayed: the weather station list and its default, the collector count, model and total
''' area, the tank and backup energy choices, and the number of tabs.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Public Sub Demarrage_RemplitLesOngletsDepuisData()
        Executer(Sub()
                     ' A window of its own, started as the program starts its main window, whatever the other tests did to theirs.
                     Dim demarre As New Evredex.Principal
                     demarre.Show()
                     Try
                         Assert.Equal(25, demarre.StationMeteo.Items.Count)
                         Assert.Equal("Chambery", demarre.StationMeteo.Text)
                         Assert.Equal("20", demarre.NombreCapteur.Text)
                         Assert.Equal(0, demarre.ComboNomCapteur.SelectedIndex)
                         Assert.Equal(0, demarre.ComboBallon1.SelectedIndex)
                         Assert.Equal("Générique : Capteur plan 2,3 m²", demarre.Project.Collector.Nom)
                         ' 20 collectors of the generic 2.3 m² model give the total area of 46 m².
                         Assert.Equal("46", demarre.SEntreeTotale.Text)
                         Assert.Equal("Gaz naturel", demarre.ComboEnergieAppoint.Text)
                         Assert.Equal(4, demarre.InfoGene.TabPages.Count)
                     Finally
                         ' Hidden even when an assertion fails, so this second window does not
                         ' stay shown beside the shared one for the tests that follow.
                         demarre.Hide()
                     End Try
                 End Sub)
    End Sub

End Class
