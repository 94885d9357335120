''' <summary>
''' Quitter ends the process, so EtudeTests runs it in a process of its own: this program changes
''' the study, writes the folder it works in on its output, then quits as the user asked (the menu,
''' or closing the window) and answers Yes to the offer to save.
''' </summary>
Public Module Programme

    Public Sub Main(ByVal args As String())
        Executer(Sub()
                     Principal.NomProjet.Text = "Quitte"
                     Principal.FileNameProject = Path.Combine(Dossier, "Etudes", "quitte.cesci")
                     For Each fichier In {"meteo.txt", "Resultat.xml", "cesci_m.exe"}
                         If Not File.Exists(Path.Combine(Dossier, "Calcul", fichier)) Then File.WriteAllText(Path.Combine(Dossier, "Calcul", fichier), "")
                     Next
                 End Sub)
        Console.WriteLine(Dossier)
        Console.Out.Flush()
        Dialogues(Sub()
                      If args(0) = "menu" Then Principal.FermerToolStripMenuItem1.PerformClick() Else Principal.Close()
                  End Sub, DialogResult.Yes)
        Environment.Exit(1)
    End Sub

End Module
