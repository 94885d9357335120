''' <summary>
''' Fills the about dialog at load time from the assembly's title, version and description.
''' </summary>
Public Class Apropos

    Private Sub Apropos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Titre, version et description de l'assemblage (My.Application.Info).
        Me.Text = "À propos de " & My.Application.Info.Title
        LabelTitre.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
        LabelDescription.Text = My.Application.Info.Description
    End Sub

End Class
