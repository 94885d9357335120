' Shows a read-only summary sheet built from the shared `Principal` object. When the form loads,
' it copies the project's general information, building data, four dwelling types with their
' tanks, collector data, and the monthly and annual result grids into its own controls. Those
' results must already be in `Principal`, because nothing is computed here. Each value is read
' once, so the sheet does not follow later changes. Clicking the image exports the sheet to a file
' named after the project, and the menu item closes the form.
Partial Public Class AffichageResultats
    Inherits System.Windows.Forms.Form

    Friend WithEvents StationMeteo As System.Windows.Forms.TextBox
    Friend WithEvents NbEtage As System.Windows.Forms.TextBox
    Friend WithEvents SurfEchApp4 As System.Windows.Forms.TextBox
    Friend WithEvents SurfEchApp3 As System.Windows.Forms.TextBox
    Friend WithEvents SurfEchApp2 As System.Windows.Forms.TextBox
    Friend WithEvents SurfEchApp1 As System.Windows.Forms.TextBox
    Friend WithEvents NomCapteur As System.Windows.Forms.TextBox
    Friend WithEvents NoyauCalcul As System.Windows.Forms.Label
    ''' <summary>
    ''' Both grids start empty and are sized and filled by the load handler from the matching grids
    ''' on `Principal`.
    ''' </summary>
    Friend WithEvents DataGridResultatsAnnuels As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridResultatsMensuels As System.Windows.Forms.DataGridView
    Friend WithEvents LabelCO2evite As System.Windows.Forms.Label
    Friend WithEvents NbLog_Palier As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Numeric values are assigned straight to `Text`, which relies on Visual Basic's implicit
    ''' conversion to `String`; displayed formats therefore follow that conversion rather than any
    ''' rounding done here.
    ''' </summary>
    Private Sub AffichageResultats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        NomProjet.Text = Principal.Project.InfoGen.Nom
        Adresse1.Text = Principal.Project.InfoGen.Adresse1
        Adresse2.Text = Principal.Project.InfoGen.Adresse2
        Ville.Text = Principal.Project.InfoGen.Ville
        MaitreOuvrage.Text = Principal.Project.InfoGen.MaitreOuvrage
        EtudeRealiseePar.Text = Principal.Project.InfoGen.EtudeRealiseePar
        StationMeteo.Text = Principal.Project.Meteo.Station

        NbEtage.Text = Principal.Project.Building.NbEtage
        NbLog_Palier.Text = Principal.Project.Building.NbLog_Palier

        TConsAppoint.Text = Principal.Project.Logement1.TconsAppoint

        TconsECS.Text = Principal.Project.Building.TconsECS

        NbLogement1.Text = Principal.Project.Building.NbLogement1
        Type1.Text = Principal.Project.Logement1.TypeLogement
        ConsoRef1.Text = Principal.Project.Logement1.ConsoRef
        Ballon1.Text = Principal.Project.Logement1.NomBallon


        ' `IdBallon` is used as an index into `Principal.Ballons`, so it must point to an existing
        ' tank or this line throws before any later field is filled.
        VolBallon1.Text = Principal.Ballons(Principal.Project.Logement1.IdBallon).Vtot
        SurfaceEchangeur1.Text = Principal.Ballons(Principal.Project.Logement1.IdBallon).EchSol_Surf
        ConsoEntretien1.Text = Principal.Ballons(Principal.Project.Logement1.IdBallon).Pertes_CE
        ' The two tests are exclusive and cover only values 1 and 0. With 1, the resistance power
        ' is shown and the backup exchanger is marked absent. With 0, it is the other way round.
        ' Any other value leaves both text boxes as they were.
        If Principal.Ballons(Principal.Project.Logement1.IdBallon).Type_Appoint = 1 Then
            PuissanceResist1.Text = Principal.Ballons(Principal.Project.Logement1.IdBallon).P_Relec
            SurfEchApp1.Text = "Absent"
        End If
        If Principal.Ballons(Principal.Project.Logement1.IdBallon).Type_Appoint = 0 Then
            PuissanceResist1.Text = "Absente"
            SurfEchApp1.Text = Principal.Ballons(Principal.Project.Logement1.IdBallon).EchApp_Surf
        End If

        ' Dwellings 2 to 4 repeat the pattern used for dwelling 1, each with its own tank looked
        ' up by its own `IdBallon`.
        NbLogement2.Text = Principal.Project.Building.NbLogement2
        Type2.Text = Principal.Project.Logement2.TypeLogement
        ConsoRef2.Text = Principal.Project.Logement2.ConsoRef
        Ballon2.Text = Principal.Project.Logement2.NomBallon

        VolBallon2.Text = Principal.Ballons(Principal.Project.Logement2.IdBallon).Vtot
        SurfaceEchangeur2.Text = Principal.Ballons(Principal.Project.Logement2.IdBallon).EchSol_Surf
        ConsoEntretien2.Text = Principal.Ballons(Principal.Project.Logement2.IdBallon).Pertes_CE
        If Principal.Ballons(Principal.Project.Logement2.IdBallon).Type_Appoint = 1 Then
            PuissanceResist2.Text = Principal.Ballons(Principal.Project.Logement2.IdBallon).P_Relec
            SurfEchApp2.Text = "Absent"
        End If
        If Principal.Ballons(Principal.Project.Logement2.IdBallon).Type_Appoint = 0 Then
            PuissanceResist2.Text = "Absente"
            SurfEchApp2.Text = Principal.Ballons(Principal.Project.Logement2.IdBallon).EchApp_Surf
        End If

        NbLogement3.Text = Principal.Project.Building.NbLogement3
        Type3.Text = Principal.Project.Logement3.TypeLogement
        ConsoRef3.Text = Principal.Project.Logement3.ConsoRef
        Ballon3.Text = Principal.Project.Logement3.NomBallon

        VolBallon3.Text = Principal.Ballons(Principal.Project.Logement3.IdBallon).Vtot
        SurfaceEchangeur3.Text = Principal.Ballons(Principal.Project.Logement3.IdBallon).EchSol_Surf
        ConsoEntretien3.Text = Principal.Ballons(Principal.Project.Logement3.IdBallon).Pertes_CE
        If Principal.Ballons(Principal.Project.Logement3.IdBallon).Type_Appoint = 1 Then
            PuissanceResist3.Text = Principal.Ballons(Principal.Project.Logement3.IdBallon).P_Relec
            SurfEchApp3.Text = "Absent"
        End If
        If Principal.Ballons(Principal.Project.Logement3.IdBallon).Type_Appoint = 0 Then
            PuissanceResist3.Text = "Absente"
            SurfEchApp3.Text = Principal.Ballons(Principal.Project.Logement3.IdBallon).EchApp_Surf
        End If

        NbLogement4.Text = Principal.Project.Building.NbLogement4
        Type4.Text = Principal.Project.Logement4.TypeLogement
        ConsoRef4.Text = Principal.Project.Logement4.ConsoRef
        Ballon4.Text = Principal.Project.Logement4.NomBallon

        VolBallon4.Text = Principal.Ballons(Principal.Project.Logement4.IdBallon).Vtot
        SurfaceEchangeur4.Text = Principal.Ballons(Principal.Project.Logement4.IdBallon).EchSol_Surf
        ConsoEntretien4.Text = Principal.Ballons(Principal.Project.Logement4.IdBallon).Pertes_CE
        If Principal.Ballons(Principal.Project.Logement4.IdBallon).Type_Appoint = 1 Then
            PuissanceResist4.Text = Principal.Ballons(Principal.Project.Logement4.IdBallon).P_Relec
            SurfEchApp4.Text = "Absent"
        End If
        If Principal.Ballons(Principal.Project.Logement4.IdBallon).Type_Appoint = 0 Then
            PuissanceResist4.Text = "Absente"
            SurfEchApp4.Text = Principal.Ballons(Principal.Project.Logement4.IdBallon).EchApp_Surf
        End If


        NomCapteur.Text = Principal.Project.Collector.Nom
        NombreCapteur.Text = Principal.Project.Collector.Nombre
        SEntreeUnitaire.Text = Principal.Project.Collector.SEntree
        ' The total is computed here rather than read; for example, a unit area of 2.5 with 4
        ' collectors shows 10.
        SEntreeTotale.Text = Principal.Project.Collector.SEntree * Principal.Project.Collector.Nombre
        Eta0.Text = Principal.Project.Collector.eta0_SE
        a1.Text = Principal.Project.Collector.a1_SE
        a2.Text = Principal.Project.Collector.a2_SE
        Azimuth.Text = Principal.Project.Collector.Azim
        Slope.Text = Principal.Project.Collector.Slope

        ' Clearing first makes the series hold exactly the 12 monthly points added below each time
        ' the form loads.
        ChartCapteur.Series(0).Points.Clear()


        ' `RowCount` must be set before `Rows(i)` is indexed, or the loop would go out of range on
        ' an empty grid.
        Me.DataGridResultatsMensuels.RowCount = 12
        For i = 0 To 11
            Me.DataGridResultatsMensuels.Rows(i).Height = 28
        Next
        Me.DataGridResultatsAnnuels.RowCount = 1
        Me.DataGridResultatsAnnuels.Rows(0).Height = 28

        ' The loops copy 7 columns by 12 months, so every grid involved needs at least 7 columns.
        ' Column 1 is also plotted with `AddY`, which places the points in row order, so January
        ' through December become X positions 0 to 11.
        For colonne = 0 To 6
            For ligne = 0 To 11
                Me.DataGridResultatsMensuels.Rows(ligne).Cells(colonne).Value = Principal.DataGridResultatsMensuels.Rows(ligne).Cells(colonne).Value
                If colonne = 1 Then
                    ChartCapteur.Series(0).Points.AddY(Principal.DataGridResultatsMensuels.Rows(ligne).Cells(colonne).Value)
                End If

            Next
            ' The single annual row is copied cell by cell inside the column loop, so it covers
            ' the same 7 columns as the monthly grid.
            Me.DataGridResultatsAnnuels.Rows(0).Cells(colonne).Value = Principal.DataGridResultatsAnnuels.Rows(0).Cells(colonne).Value
        Next


        ' Only the label's already formatted text is copied, so the avoided CO2 is not recomputed
        ' here.
        LabelCO2evite.Text = Principal.LabelCO2evite.Text

        NoyauCalcul.Text = "Noyau de calcul : " + Principal.NoyauCalcul


    End Sub

    Private Sub Image_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image.Click
        ' Image de la fiche, nommée d'après l'étude sauvegardée comme l'export XML.
        Dim nom As String = Principal.FileNameProject
        ' Names longer than 6 characters lose their last 6 characters; a 10-character name keeps
        ' its first 4 before the suffix is added. Names of 6 characters or fewer are kept whole.
        If nom.Length > 6 Then
            nom = nom.Remove(nom.Length - 6, 6)
        End If
        nom &= "_Fiche.wmf"

        CaptureImage(Fiche, nom)

        ' The message appears after `CaptureImage` returns and reports the name that was built,
        ' not a path checked on disk.
        MessageBox.Show("Nom de fichier : " & nom, "Fichier Exporté")
    End Sub

    Private Sub QuitterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem1.Click
        ' Fermer la fiche
        Me.Close()
    End Sub

End Class
