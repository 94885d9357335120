Partial Class Principal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        '
        'Label1
        '
        Me.Label1.Size = New System.Drawing.Size(91, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nom du projet :"
        '
        'InfoGene
        '
        Me.InfoGene.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoGene.Controls.Add(Me.TabPage_InfoGéné)
        Me.InfoGene.Controls.Add(Me.TabPage_Config)
        Me.InfoGene.Controls.Add(Me.TabPage_Resultats)
        Me.InfoGene.Controls.Add(Me.TabPage_Matériel)
        Me.InfoGene.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoGene.ItemSize = New System.Drawing.Size(96, 22)
        Me.InfoGene.Location = New System.Drawing.Point(6, 31)
        Me.InfoGene.Multiline = True
        Me.InfoGene.Name = "InfoGene"
        Me.InfoGene.SelectedIndex = 0
        Me.InfoGene.Size = New System.Drawing.Size(1260, 697)
        Me.InfoGene.TabIndex = 1
        '
        'TabPage_Matériel
        '
        Me.TabPage_Matériel.BackColor = System.Drawing.Color.White
        Me.TabPage_Matériel.Controls.Add(Me.TabBallons)
        Me.TabPage_Matériel.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_Matériel.Name = "TabPage_Matériel"
        Me.TabPage_Matériel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPage_Matériel.Size = New System.Drawing.Size(1252, 667)
        Me.TabPage_Matériel.TabIndex = 4
        Me.TabPage_Matériel.Text = "Gestion Matériels"
        '
        'TabBallons
        '
        Me.TabBallons.Controls.Add(Me.TabCapteurs)
        Me.TabBallons.Controls.Add(Me.TabBallonStockage)
        Me.TabBallons.Location = New System.Drawing.Point(23, 22)
        Me.TabBallons.Multiline = True
        Me.TabBallons.Name = "TabBallons"
        Me.TabBallons.SelectedIndex = 0
        Me.TabBallons.Size = New System.Drawing.Size(1209, 627)
        Me.TabBallons.TabIndex = 0
        '
        'TabCapteurs
        '
        Me.TabCapteurs.BackColor = System.Drawing.Color.White
        Me.TabCapteurs.Controls.Add(Me.GroupBox13)
        Me.TabCapteurs.Controls.Add(Me.GraphRendementCapteur)
        Me.TabCapteurs.Controls.Add(Me.GroupBox10)
        Me.TabCapteurs.Controls.Add(Me.ComboCapteur)
        Me.TabCapteurs.Controls.Add(Me.WebBrowserCapteur)
        Me.TabCapteurs.Location = New System.Drawing.Point(4, 23)
        Me.TabCapteurs.Name = "TabCapteurs"
        Me.TabCapteurs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCapteurs.Size = New System.Drawing.Size(1201, 600)
        Me.TabCapteurs.TabIndex = 0
        Me.TabCapteurs.Text = "Capteurs Solaires"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButtonAvisTechnique)
        Me.GroupBox13.Controls.Add(Me.RadioButtonKeymark)
        Me.GroupBox13.Controls.Add(Me.RadioButtonPerformance)
        Me.GroupBox13.Location = New System.Drawing.Point(353, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(842, 43)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Affichage"
        '
        'RadioButtonAvisTechnique
        '
        Me.RadioButtonAvisTechnique.AutoSize = True
        Me.RadioButtonAvisTechnique.Location = New System.Drawing.Point(577, 19)
        Me.RadioButtonAvisTechnique.Name = "RadioButtonAvisTechnique"
        Me.RadioButtonAvisTechnique.Size = New System.Drawing.Size(253, 18)
        Me.RadioButtonAvisTechnique.TabIndex = 2
        Me.RadioButtonAvisTechnique.Text = "Visualisation Site Internet Avis Technique"
        Me.RadioButtonAvisTechnique.UseVisualStyleBackColor = True
        '
        'RadioButtonKeymark
        '
        Me.RadioButtonKeymark.AutoSize = True
        Me.RadioButtonKeymark.Location = New System.Drawing.Point(315, 19)
        Me.RadioButtonKeymark.Name = "RadioButtonKeymark"
        Me.RadioButtonKeymark.Size = New System.Drawing.Size(217, 18)
        Me.RadioButtonKeymark.TabIndex = 1
        Me.RadioButtonKeymark.Text = "Visualisation Site Internet Keymark"
        Me.RadioButtonKeymark.UseVisualStyleBackColor = True
        '
        'RadioButtonPerformance
        '
        Me.RadioButtonPerformance.AutoSize = True
        Me.RadioButtonPerformance.Checked = True
        Me.RadioButtonPerformance.Location = New System.Drawing.Point(27, 19)
        Me.RadioButtonPerformance.Name = "RadioButtonPerformance"
        Me.RadioButtonPerformance.Size = New System.Drawing.Size(230, 18)
        Me.RadioButtonPerformance.TabIndex = 0
        Me.RadioButtonPerformance.TabStop = True
        Me.RadioButtonPerformance.Text = "Visualisation Graphique Performance"
        Me.RadioButtonPerformance.UseVisualStyleBackColor = True
        '
        'GraphRendementCapteur
        '
        ChartArea1.AxisX.Crossing = -1.7976931348623157E+308R
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisX.Interval = 0.02R
        ChartArea1.AxisX.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisX.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LabelStyle.Interval = 0.02R
        ChartArea1.AxisX.MajorGrid.Interval = 0.05R
        ChartArea1.AxisX.MajorTickMark.Interval = 0.05R
        ChartArea1.AxisX.MajorTickMark.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisX.Maximum = 0.2R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX.MinorGrid.Interval = 0.01R
        ChartArea1.AxisX.Title = "DeltaT/E (K.m²/W)"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.Interval = 200.0R
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisY.LabelStyle.Interval = 200.0R
        ChartArea1.AxisY.Title = "Puissance (W)"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.Name = "ChartArea1"
        Me.GraphRendementCapteur.ChartAreas.Add(ChartArea1)
        Me.GraphRendementCapteur.Location = New System.Drawing.Point(353, 65)
        Me.GraphRendementCapteur.Name = "GraphRendementCapteur"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Name = "Series1"
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Me.GraphRendementCapteur.Series.Add(Series1)
        Me.GraphRendementCapteur.Size = New System.Drawing.Size(760, 529)
        Me.GraphRendementCapteur.TabIndex = 5
        Me.GraphRendementCapteur.Text = "Chart1"
        Title1.Alignment = System.Drawing.ContentAlignment.TopCenter
        Title1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Puissance (W) sous une irradiation de 1000 W/m²"
        Title1.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Horizontal
        Me.GraphRendementCapteur.Titles.Add(Title1)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox20)
        Me.GroupBox10.Controls.Add(Me.TextTypeCapteur)
        Me.GroupBox10.Controls.Add(Me.Label77)
        Me.GroupBox10.Controls.Add(Me.EnregistreCapteur)
        Me.GroupBox10.Controls.Add(Me.EnregistreNouveauCapteur)
        Me.GroupBox10.Controls.Add(Me.TextSE)
        Me.GroupBox10.Controls.Add(Me.TextSHT)
        Me.GroupBox10.Controls.Add(Me.TextModele)
        Me.GroupBox10.Controls.Add(Me.TextFabricant)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Controls.Add(Me.Label59)
        Me.GroupBox10.Controls.Add(Me.Label58)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Location = New System.Drawing.Point(15, 42)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(321, 551)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Caractéristiques du capteur :"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextDateAvisTech)
        Me.GroupBox20.Controls.Add(Me.TextAvisTechnique)
        Me.GroupBox20.Controls.Add(Me.Label17)
        Me.GroupBox20.Controls.Add(Me.Label25)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 390)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(309, 75)
        Me.GroupBox20.TabIndex = 21
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Avis Technique CSTB"
        '
        'TextDateAvisTech
        '
        Me.TextDateAvisTech.Location = New System.Drawing.Point(179, 47)
        Me.TextDateAvisTech.Name = "TextDateAvisTech"
        Me.TextDateAvisTech.Size = New System.Drawing.Size(105, 22)
        Me.TextDateAvisTech.TabIndex = 20
        '
        'TextAvisTechnique
        '
        Me.TextAvisTechnique.Location = New System.Drawing.Point(179, 20)
        Me.TextAvisTechnique.Name = "TextAvisTechnique"
        Me.TextAvisTechnique.Size = New System.Drawing.Size(105, 22)
        Me.TextAvisTechnique.TabIndex = 19
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(140, 14)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Numéro Avis Technique :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 50)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 14)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Date Avis Technique :"
        '
        'TextTypeCapteur
        '
        Me.TextTypeCapteur.Location = New System.Drawing.Point(125, 127)
        Me.TextTypeCapteur.Name = "TextTypeCapteur"
        Me.TextTypeCapteur.Size = New System.Drawing.Size(190, 22)
        Me.TextTypeCapteur.TabIndex = 15
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(16, 130)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(98, 14)
        Me.Label77.TabIndex = 14
        Me.Label77.Text = "Type de capteur :"
        '
        'EnregistreCapteur
        '
        Me.EnregistreCapteur.BackColor = System.Drawing.Color.Gainsboro
        Me.EnregistreCapteur.Location = New System.Drawing.Point(165, 471)
        Me.EnregistreCapteur.Name = "EnregistreCapteur"
        Me.EnregistreCapteur.Size = New System.Drawing.Size(150, 74)
        Me.EnregistreCapteur.TabIndex = 6
        Me.EnregistreCapteur.Text = "Enregistre les modifications du capteur"
        Me.EnregistreCapteur.UseVisualStyleBackColor = False
        '
        'EnregistreNouveauCapteur
        '
        Me.EnregistreNouveauCapteur.BackColor = System.Drawing.Color.Gainsboro
        Me.EnregistreNouveauCapteur.Location = New System.Drawing.Point(9, 471)
        Me.EnregistreNouveauCapteur.Name = "EnregistreNouveauCapteur"
        Me.EnregistreNouveauCapteur.Size = New System.Drawing.Size(150, 74)
        Me.EnregistreNouveauCapteur.TabIndex = 7
        Me.EnregistreNouveauCapteur.Text = "Enregistre les modifications du capteur en tant que nouveau capteur"
        Me.EnregistreNouveauCapteur.UseVisualStyleBackColor = False
        '
        'TextSE
        '
        Me.TextSE.Location = New System.Drawing.Point(180, 100)
        Me.TextSE.Name = "TextSE"
        Me.TextSE.Size = New System.Drawing.Size(58, 22)
        Me.TextSE.TabIndex = 13
        '
        'TextSHT
        '
        Me.TextSHT.Location = New System.Drawing.Point(180, 73)
        Me.TextSHT.Name = "TextSHT"
        Me.TextSHT.Size = New System.Drawing.Size(58, 22)
        Me.TextSHT.TabIndex = 12
        '
        'TextModele
        '
        Me.TextModele.Location = New System.Drawing.Point(125, 46)
        Me.TextModele.Name = "TextModele"
        Me.TextModele.Size = New System.Drawing.Size(190, 22)
        Me.TextModele.TabIndex = 11
        '
        'TextFabricant
        '
        Me.TextFabricant.Location = New System.Drawing.Point(125, 19)
        Me.TextFabricant.Name = "TextFabricant"
        Me.TextFabricant.Size = New System.Drawing.Size(190, 22)
        Me.TextFabricant.TabIndex = 10
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextDateCertif)
        Me.GroupBox12.Controls.Add(Me.TextCertifKeymark)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 315)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(309, 75)
        Me.GroupBox12.TabIndex = 9
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Solar Keymark"
        '
        'TextDateCertif
        '
        Me.TextDateCertif.Location = New System.Drawing.Point(179, 47)
        Me.TextDateCertif.Name = "TextDateCertif"
        Me.TextDateCertif.Size = New System.Drawing.Size(105, 22)
        Me.TextDateCertif.TabIndex = 20
        '
        'TextCertifKeymark
        '
        Me.TextCertifKeymark.Location = New System.Drawing.Point(179, 20)
        Me.TextCertifKeymark.Name = "TextCertifKeymark"
        Me.TextCertifKeymark.Size = New System.Drawing.Size(105, 22)
        Me.TextCertifKeymark.TabIndex = 19
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(10, 23)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(107, 14)
        Me.Label81.TabIndex = 4
        Me.Label81.Text = "Certificat Keymark :"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(10, 50)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(88, 14)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "Date Certificat :"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextB0)
        Me.GroupBox11.Controls.Add(Me.TextC)
        Me.GroupBox11.Controls.Add(Me.TextA2)
        Me.GroupBox11.Controls.Add(Me.TextA1)
        Me.GroupBox11.Controls.Add(Me.TextEta0)
        Me.GroupBox11.Controls.Add(Me.Label75)
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.Label61)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Controls.Add(Me.Label62)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(309, 163)
        Me.GroupBox11.TabIndex = 7
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Coefficient de performances (relatif à la Surface d'Entrée)"
        '
        'TextB0
        '
        Me.TextB0.Location = New System.Drawing.Point(226, 135)
        Me.TextB0.Name = "TextB0"
        Me.TextB0.Size = New System.Drawing.Size(58, 22)
        Me.TextB0.TabIndex = 18
        '
        'TextC
        '
        Me.TextC.Location = New System.Drawing.Point(226, 108)
        Me.TextC.Name = "TextC"
        Me.TextC.Size = New System.Drawing.Size(58, 22)
        Me.TextC.TabIndex = 17
        '
        'TextA2
        '
        Me.TextA2.Location = New System.Drawing.Point(226, 81)
        Me.TextA2.Name = "TextA2"
        Me.TextA2.Size = New System.Drawing.Size(58, 22)
        Me.TextA2.TabIndex = 16
        '
        'TextA1
        '
        Me.TextA1.Location = New System.Drawing.Point(226, 54)
        Me.TextA1.Name = "TextA1"
        Me.TextA1.Size = New System.Drawing.Size(58, 22)
        Me.TextA1.TabIndex = 15
        '
        'TextEta0
        '
        Me.TextEta0.Location = New System.Drawing.Point(226, 27)
        Me.TextEta0.Name = "TextEta0"
        Me.TextEta0.Size = New System.Drawing.Size(58, 22)
        Me.TextEta0.TabIndex = 14
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(10, 138)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(86, 14)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "Coefficient b0 :"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 111)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(128, 14)
        Me.Label64.TabIndex = 7
        Me.Label64.Text = "Coefficient C (kJ/m².K) :"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(10, 30)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(115, 14)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "Coefficient optique :"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 84)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(140, 14)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "Coefficient a2 (W/m².K²) :"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 57)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(136, 14)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "Coefficient a1 (W/m².K) :"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(16, 103)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(116, 14)
        Me.Label60.TabIndex = 3
        Me.Label60.Text = "Surface Entrée (m²) :"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(16, 76)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(132, 14)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Surface Hors Tout (m²) :"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(16, 49)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 14)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Modèle :"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(16, 22)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 14)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Fabricant :"
        '
        'ComboCapteur
        '
        Me.ComboCapteur.FormattingEnabled = True
        Me.ComboCapteur.Location = New System.Drawing.Point(15, 15)
        Me.ComboCapteur.Name = "ComboCapteur"
        Me.ComboCapteur.Size = New System.Drawing.Size(321, 22)
        Me.ComboCapteur.TabIndex = 2
        '
        'WebBrowserCapteur
        '
        Me.WebBrowserCapteur.Location = New System.Drawing.Point(353, 62)
        Me.WebBrowserCapteur.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserCapteur.Name = "WebBrowserCapteur"
        Me.WebBrowserCapteur.Size = New System.Drawing.Size(832, 532)
        Me.WebBrowserCapteur.TabIndex = 6
        Me.WebBrowserCapteur.Url = New System.Uri("", System.UriKind.Relative)
        '
        'TabBallonStockage
        '
        Me.TabBallonStockage.BackColor = System.Drawing.Color.White
        Me.TabBallonStockage.Controls.Add(Me.GroupBox26)
        Me.TabBallonStockage.Controls.Add(Me.GroupBox25)
        Me.TabBallonStockage.Controls.Add(Me.GroupBox15)
        Me.TabBallonStockage.Controls.Add(Me.ComboBallon)
        Me.TabBallonStockage.Location = New System.Drawing.Point(4, 23)
        Me.TabBallonStockage.Name = "TabBallonStockage"
        Me.TabBallonStockage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBallonStockage.Size = New System.Drawing.Size(1201, 600)
        Me.TabBallonStockage.TabIndex = 1
        Me.TabBallonStockage.Text = "Ballons de Stockage"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ImageBallon)
        Me.GroupBox26.Location = New System.Drawing.Point(825, 250)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(370, 343)
        Me.GroupBox26.TabIndex = 15
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Géométrie"
        '
        'ImageBallon
        '
        Me.ImageBallon.Image = My.Resources.Resources.BallonHydrau
        Me.ImageBallon.InitialImage = My.Resources.Resources.BallonHydrau
        Me.ImageBallon.Location = New System.Drawing.Point(9, 20)
        Me.ImageBallon.Name = "ImageBallon"
        Me.ImageBallon.Size = New System.Drawing.Size(355, 317)
        Me.ImageBallon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImageBallon.TabIndex = 0
        Me.ImageBallon.TabStop = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label100)
        Me.GroupBox25.Location = New System.Drawing.Point(825, 8)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(370, 229)
        Me.GroupBox25.TabIndex = 14
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Pertes Thermiques : UA, CE, CR ?"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(6, 18)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(358, 209)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = resources.GetString("Label100.Text")
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.GroupBox21)
        Me.GroupBox15.Controls.Add(Me.GroupBox19)
        Me.GroupBox15.Controls.Add(Me.GroupBox14)
        Me.GroupBox15.Controls.Add(Me.EnregistreBallon)
        Me.GroupBox15.Controls.Add(Me.EnregistreNouveauBallon)
        Me.GroupBox15.Controls.Add(Me.GroupBox16)
        Me.GroupBox15.Controls.Add(Me.GroupBox17)
        Me.GroupBox15.Location = New System.Drawing.Point(15, 43)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(804, 551)
        Me.GroupBox15.TabIndex = 9
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Caractéristiques du ballon de stockage :"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label79)
        Me.GroupBox21.Controls.Add(Me.Text_TCons_App)
        Me.GroupBox21.Controls.Add(Me.GroupBox_AppointPAC)
        Me.GroupBox21.Controls.Add(Me.GroupBox_AppointElec)
        Me.GroupBox21.Controls.Add(Me.Radio_AppointPAC)
        Me.GroupBox21.Controls.Add(Me.GroupBox_AppointHydrau)
        Me.GroupBox21.Controls.Add(Me.Radio_AppointElec)
        Me.GroupBox21.Controls.Add(Me.Radio_AppointHydrau)
        Me.GroupBox21.Location = New System.Drawing.Point(399, 140)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(398, 400)
        Me.GroupBox21.TabIndex = 26
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Energie d'appoint"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(23, 48)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(242, 14)
        Me.Label79.TabIndex = 28
        Me.Label79.Text = "Température de consigne de l'appoint (°C) :"
        '
        'Text_TCons_App
        '
        Me.Text_TCons_App.Location = New System.Drawing.Point(281, 45)
        Me.Text_TCons_App.Name = "Text_TCons_App"
        Me.Text_TCons_App.Size = New System.Drawing.Size(58, 22)
        Me.Text_TCons_App.TabIndex = 29
        '
        'GroupBox_AppointPAC
        '
        Me.GroupBox_AppointPAC.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox_AppointPAC.Controls.Add(Me.TextBox_HPAC_Haut)
        Me.GroupBox_AppointPAC.Controls.Add(Me.Label110)
        Me.GroupBox_AppointPAC.Controls.Add(Me.TextBox_HPAC_Bas)
        Me.GroupBox_AppointPAC.Controls.Add(Me.Label109)
        Me.GroupBox_AppointPAC.Location = New System.Drawing.Point(6, 311)
        Me.GroupBox_AppointPAC.Name = "GroupBox_AppointPAC"
        Me.GroupBox_AppointPAC.Size = New System.Drawing.Size(383, 81)
        Me.GroupBox_AppointPAC.TabIndex = 27
        Me.GroupBox_AppointPAC.TabStop = False
        Me.GroupBox_AppointPAC.Text = "PAC"
        '
        'TextBox_HPAC_Haut
        '
        Me.TextBox_HPAC_Haut.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_HPAC_Haut.Enabled = False
        Me.TextBox_HPAC_Haut.Location = New System.Drawing.Point(316, 20)
        Me.TextBox_HPAC_Haut.Name = "TextBox_HPAC_Haut"
        Me.TextBox_HPAC_Haut.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_HPAC_Haut.TabIndex = 26
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(3, 23)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(240, 14)
        Me.Label110.TabIndex = 25
        Me.Label110.Text = "Hauteur relative H_PAC_Haut (entre 0 et 1) :"
        '
        'TextBox_HPAC_Bas
        '
        Me.TextBox_HPAC_Bas.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_HPAC_Bas.Enabled = False
        Me.TextBox_HPAC_Bas.Location = New System.Drawing.Point(315, 53)
        Me.TextBox_HPAC_Bas.Name = "TextBox_HPAC_Bas"
        Me.TextBox_HPAC_Bas.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_HPAC_Bas.TabIndex = 24
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(3, 55)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(234, 14)
        Me.Label109.TabIndex = 23
        Me.Label109.Text = "Hauteur relative H_PAC_Bas (entre 0 et 1) :"
        '
        'GroupBox_AppointElec
        '
        Me.GroupBox_AppointElec.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox_AppointElec.Controls.Add(Me.TextBox_HRElec)
        Me.GroupBox_AppointElec.Controls.Add(Me.Label106)
        Me.GroupBox_AppointElec.Controls.Add(Me.TextBox_PRElec)
        Me.GroupBox_AppointElec.Controls.Add(Me.Label107)
        Me.GroupBox_AppointElec.Location = New System.Drawing.Point(6, 224)
        Me.GroupBox_AppointElec.Name = "GroupBox_AppointElec"
        Me.GroupBox_AppointElec.Size = New System.Drawing.Size(383, 81)
        Me.GroupBox_AppointElec.TabIndex = 26
        Me.GroupBox_AppointElec.TabStop = False
        Me.GroupBox_AppointElec.Text = "Résistance Electrique Appoint"
        '
        'TextBox_HRElec
        '
        Me.TextBox_HRElec.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_HRElec.Enabled = False
        Me.TextBox_HRElec.Location = New System.Drawing.Point(316, 52)
        Me.TextBox_HRElec.Name = "TextBox_HRElec"
        Me.TextBox_HRElec.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_HRElec.TabIndex = 24
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(3, 55)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(211, 14)
        Me.Label106.TabIndex = 23
        Me.Label106.Text = "Hauteur relative H_App (entre 0 et 1) :"
        '
        'TextBox_PRElec
        '
        Me.TextBox_PRElec.BackColor = System.Drawing.Color.LightGray
        Me.TextBox_PRElec.Enabled = False
        Me.TextBox_PRElec.Location = New System.Drawing.Point(116, 22)
        Me.TextBox_PRElec.Name = "TextBox_PRElec"
        Me.TextBox_PRElec.Size = New System.Drawing.Size(58, 22)
        Me.TextBox_PRElec.TabIndex = 19
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 24)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(84, 14)
        Me.Label107.TabIndex = 4
        Me.Label107.Text = "Puissance (W)"
        '
        'Radio_AppointPAC
        '
        Me.Radio_AppointPAC.AutoSize = True
        Me.Radio_AppointPAC.Enabled = False
        Me.Radio_AppointPAC.Location = New System.Drawing.Point(335, 21)
        Me.Radio_AppointPAC.Name = "Radio_AppointPAC"
        Me.Radio_AppointPAC.Size = New System.Drawing.Size(43, 18)
        Me.Radio_AppointPAC.TabIndex = 2
        Me.Radio_AppointPAC.Text = "PAC"
        Me.Radio_AppointPAC.UseVisualStyleBackColor = True
        '
        'GroupBox_AppointHydrau
        '
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_HEchApp)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label108)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_HApp)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label103)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.RadioEchApp_Surf)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.RadioEchApp_UA)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_Surf)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.TextEchApp_UA)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label104)
        Me.GroupBox_AppointHydrau.Controls.Add(Me.Label105)
        Me.GroupBox_AppointHydrau.Location = New System.Drawing.Point(6, 77)
        Me.GroupBox_AppointHydrau.Name = "GroupBox_AppointHydrau"
        Me.GroupBox_AppointHydrau.Size = New System.Drawing.Size(383, 141)
        Me.GroupBox_AppointHydrau.TabIndex = 25
        Me.GroupBox_AppointHydrau.TabStop = False
        Me.GroupBox_AppointHydrau.Text = "Echangeur Hydraulique Appoint"
        '
        'TextEchApp_HEchApp
        '
        Me.TextEchApp_HEchApp.Location = New System.Drawing.Point(316, 112)
        Me.TextEchApp_HEchApp.Name = "TextEchApp_HEchApp"
        Me.TextEchApp_HEchApp.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_HEchApp.TabIndex = 26
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(3, 115)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(235, 14)
        Me.Label108.TabIndex = 25
        Me.Label108.Text = "Hauteur relative H_Ech_App (entre 0 et 1) :"
        '
        'TextEchApp_HApp
        '
        Me.TextEchApp_HApp.Location = New System.Drawing.Point(316, 79)
        Me.TextEchApp_HApp.Name = "TextEchApp_HApp"
        Me.TextEchApp_HApp.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_HApp.TabIndex = 24
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(3, 82)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(211, 14)
        Me.Label103.TabIndex = 23
        Me.Label103.Text = "Hauteur relative H_App (entre 0 et 1) :"
        '
        'RadioEchApp_Surf
        '
        Me.RadioEchApp_Surf.AutoSize = True
        Me.RadioEchApp_Surf.Location = New System.Drawing.Point(6, 49)
        Me.RadioEchApp_Surf.Name = "RadioEchApp_Surf"
        Me.RadioEchApp_Surf.Size = New System.Drawing.Size(124, 18)
        Me.RadioEchApp_Surf.TabIndex = 22
        Me.RadioEchApp_Surf.Text = "Surface d'échange"
        Me.RadioEchApp_Surf.UseVisualStyleBackColor = True
        '
        'RadioEchApp_UA
        '
        Me.RadioEchApp_UA.AutoSize = True
        Me.RadioEchApp_UA.Checked = True
        Me.RadioEchApp_UA.Location = New System.Drawing.Point(6, 21)
        Me.RadioEchApp_UA.Name = "RadioEchApp_UA"
        Me.RadioEchApp_UA.Size = New System.Drawing.Size(159, 18)
        Me.RadioEchApp_UA.TabIndex = 21
        Me.RadioEchApp_UA.TabStop = True
        Me.RadioEchApp_UA.Text = "Coefficient d'échange UA"
        Me.RadioEchApp_UA.UseVisualStyleBackColor = True
        '
        'TextEchApp_Surf
        '
        Me.TextEchApp_Surf.BackColor = System.Drawing.Color.LightGray
        Me.TextEchApp_Surf.Enabled = False
        Me.TextEchApp_Surf.Location = New System.Drawing.Point(316, 49)
        Me.TextEchApp_Surf.Name = "TextEchApp_Surf"
        Me.TextEchApp_Surf.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_Surf.TabIndex = 20
        '
        'TextEchApp_UA
        '
        Me.TextEchApp_UA.Location = New System.Drawing.Point(316, 21)
        Me.TextEchApp_UA.Name = "TextEchApp_UA"
        Me.TextEchApp_UA.Size = New System.Drawing.Size(58, 22)
        Me.TextEchApp_UA.TabIndex = 19
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(206, 23)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(55, 14)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "UA (W/K)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(206, 51)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(59, 14)
        Me.Label105.TabIndex = 5
        Me.Label105.Text = "Surf (m²) :"
        '
        'Radio_AppointElec
        '
        Me.Radio_AppointElec.AutoSize = True
        Me.Radio_AppointElec.Location = New System.Drawing.Point(175, 21)
        Me.Radio_AppointElec.Name = "Radio_AppointElec"
        Me.Radio_AppointElec.Size = New System.Drawing.Size(143, 18)
        Me.Radio_AppointElec.TabIndex = 1
        Me.Radio_AppointElec.Text = "Résistance Electrique"
        Me.Radio_AppointElec.UseVisualStyleBackColor = True
        '
        'Radio_AppointHydrau
        '
        Me.Radio_AppointHydrau.AutoSize = True
        Me.Radio_AppointHydrau.Checked = True
        Me.Radio_AppointHydrau.Location = New System.Drawing.Point(6, 21)
        Me.Radio_AppointHydrau.Name = "Radio_AppointHydrau"
        Me.Radio_AppointHydrau.Size = New System.Drawing.Size(151, 18)
        Me.Radio_AppointHydrau.TabIndex = 0
        Me.Radio_AppointHydrau.TabStop = True
        Me.Radio_AppointHydrau.Text = "Echangeur Hydraulique"
        Me.Radio_AppointHydrau.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextHauteur)
        Me.GroupBox19.Controls.Add(Me.Label99)
        Me.GroupBox19.Controls.Add(Me.Label95)
        Me.GroupBox19.Controls.Add(Me.Label93)
        Me.GroupBox19.Controls.Add(Me.TextVolume)
        Me.GroupBox19.Controls.Add(Me.TextDiametre)
        Me.GroupBox19.Location = New System.Drawing.Point(399, 16)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(398, 118)
        Me.GroupBox19.TabIndex = 15
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Géométrie"
        '
        'TextHauteur
        '
        Me.TextHauteur.Location = New System.Drawing.Point(251, 75)
        Me.TextHauteur.Name = "TextHauteur"
        Me.TextHauteur.Size = New System.Drawing.Size(58, 22)
        Me.TextHauteur.TabIndex = 15
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 78)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(213, 14)
        Me.Label99.TabIndex = 14
        Me.Label99.Text = "Hauteur du ballon hors isolation (m) :"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 22)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(111, 14)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = "Volume Total (m3) :"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 50)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(220, 14)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "Diamètre du ballon hors isolation (m) :"
        '
        'TextVolume
        '
        Me.TextVolume.Location = New System.Drawing.Point(251, 19)
        Me.TextVolume.Name = "TextVolume"
        Me.TextVolume.Size = New System.Drawing.Size(58, 22)
        Me.TextVolume.TabIndex = 12
        '
        'TextDiametre
        '
        Me.TextDiametre.Location = New System.Drawing.Point(251, 47)
        Me.TextDiametre.Name = "TextDiametre"
        Me.TextDiametre.Size = New System.Drawing.Size(58, 22)
        Me.TextDiametre.TabIndex = 13
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextFabricantBallon)
        Me.GroupBox14.Controls.Add(Me.Label98)
        Me.GroupBox14.Controls.Add(Me.Label97)
        Me.GroupBox14.Controls.Add(Me.TextModeleBallon)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(383, 79)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Généralités"
        '
        'TextFabricantBallon
        '
        Me.TextFabricantBallon.Location = New System.Drawing.Point(184, 22)
        Me.TextFabricantBallon.Name = "TextFabricantBallon"
        Me.TextFabricantBallon.Size = New System.Drawing.Size(190, 22)
        Me.TextFabricantBallon.TabIndex = 10
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(10, 25)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(64, 14)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Fabricant :"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(10, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(55, 14)
        Me.Label97.TabIndex = 1
        Me.Label97.Text = "Modèle :"
        '
        'TextModeleBallon
        '
        Me.TextModeleBallon.Location = New System.Drawing.Point(184, 49)
        Me.TextModeleBallon.Name = "TextModeleBallon"
        Me.TextModeleBallon.Size = New System.Drawing.Size(190, 22)
        Me.TextModeleBallon.TabIndex = 11
        '
        'EnregistreBallon
        '
        Me.EnregistreBallon.BackColor = System.Drawing.Color.Gainsboro
        Me.EnregistreBallon.Location = New System.Drawing.Point(36, 419)
        Me.EnregistreBallon.Name = "EnregistreBallon"
        Me.EnregistreBallon.Size = New System.Drawing.Size(260, 43)
        Me.EnregistreBallon.TabIndex = 6
        Me.EnregistreBallon.Text = "Enregistre les modifications du ballon"
        Me.EnregistreBallon.UseVisualStyleBackColor = False
        '
        'EnregistreNouveauBallon
        '
        Me.EnregistreNouveauBallon.BackColor = System.Drawing.Color.Gainsboro
        Me.EnregistreNouveauBallon.Location = New System.Drawing.Point(36, 490)
        Me.EnregistreNouveauBallon.Name = "EnregistreNouveauBallon"
        Me.EnregistreNouveauBallon.Size = New System.Drawing.Size(260, 43)
        Me.EnregistreNouveauBallon.TabIndex = 7
        Me.EnregistreNouveauBallon.Text = "Enregistre les modifications du ballon en tant que nouveau ballon"
        Me.EnregistreNouveauBallon.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextEchSol_HR)
        Me.GroupBox16.Controls.Add(Me.Label102)
        Me.GroupBox16.Controls.Add(Me.RadioEchSol_Surf)
        Me.GroupBox16.Controls.Add(Me.RadioEchSol_UA)
        Me.GroupBox16.Controls.Add(Me.TextEchSol_Surf)
        Me.GroupBox16.Controls.Add(Me.TextEchSol_UA)
        Me.GroupBox16.Controls.Add(Me.Label83)
        Me.GroupBox16.Controls.Add(Me.Label85)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 263)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(383, 111)
        Me.GroupBox16.TabIndex = 9
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Echangeur solaire"
        '
        'TextEchSol_HR
        '
        Me.TextEchSol_HR.Location = New System.Drawing.Point(316, 79)
        Me.TextEchSol_HR.Name = "TextEchSol_HR"
        Me.TextEchSol_HR.Size = New System.Drawing.Size(58, 22)
        Me.TextEchSol_HR.TabIndex = 24
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(3, 82)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(231, 14)
        Me.Label102.TabIndex = 23
        Me.Label102.Text = "Hauteur relative H_Ech_Sol (entre 0 et 1) :"
        '
        'RadioEchSol_Surf
        '
        Me.RadioEchSol_Surf.AutoSize = True
        Me.RadioEchSol_Surf.Location = New System.Drawing.Point(6, 49)
        Me.RadioEchSol_Surf.Name = "RadioEchSol_Surf"
        Me.RadioEchSol_Surf.Size = New System.Drawing.Size(124, 18)
        Me.RadioEchSol_Surf.TabIndex = 22
        Me.RadioEchSol_Surf.Text = "Surface d'échange"
        Me.RadioEchSol_Surf.UseVisualStyleBackColor = True
        '
        'RadioEchSol_UA
        '
        Me.RadioEchSol_UA.AutoSize = True
        Me.RadioEchSol_UA.Checked = True
        Me.RadioEchSol_UA.Location = New System.Drawing.Point(6, 21)
        Me.RadioEchSol_UA.Name = "RadioEchSol_UA"
        Me.RadioEchSol_UA.Size = New System.Drawing.Size(159, 18)
        Me.RadioEchSol_UA.TabIndex = 21
        Me.RadioEchSol_UA.TabStop = True
        Me.RadioEchSol_UA.Text = "Coefficient d'échange UA"
        Me.RadioEchSol_UA.UseVisualStyleBackColor = True
        '
        'TextEchSol_Surf
        '
        Me.TextEchSol_Surf.BackColor = System.Drawing.Color.LightGray
        Me.TextEchSol_Surf.Enabled = False
        Me.TextEchSol_Surf.Location = New System.Drawing.Point(316, 49)
        Me.TextEchSol_Surf.Name = "TextEchSol_Surf"
        Me.TextEchSol_Surf.Size = New System.Drawing.Size(58, 22)
        Me.TextEchSol_Surf.TabIndex = 20
        '
        'TextEchSol_UA
        '
        Me.TextEchSol_UA.Location = New System.Drawing.Point(316, 21)
        Me.TextEchSol_UA.Name = "TextEchSol_UA"
        Me.TextEchSol_UA.Size = New System.Drawing.Size(58, 22)
        Me.TextEchSol_UA.TabIndex = 19
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(206, 23)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(55, 14)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "UA (W/K)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(206, 51)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 14)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "Surf (m²) :"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioPertes_Theo)
        Me.GroupBox17.Controls.Add(Me.RadioPertes_CR)
        Me.GroupBox17.Controls.Add(Me.RadioPertes_CE)
        Me.GroupBox17.Controls.Add(Me.RadioPertes_UA)
        Me.GroupBox17.Controls.Add(Me.TextPertes_EpIso)
        Me.GroupBox17.Controls.Add(Me.TextPertes_LambdaIso)
        Me.GroupBox17.Controls.Add(Me.TextPertes_CR)
        Me.GroupBox17.Controls.Add(Me.TextPertes_CE)
        Me.GroupBox17.Controls.Add(Me.TextPertes_UA)
        Me.GroupBox17.Controls.Add(Me.Label86)
        Me.GroupBox17.Controls.Add(Me.Label87)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Controls.Add(Me.Label89)
        Me.GroupBox17.Controls.Add(Me.Label90)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 101)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(383, 156)
    End Sub

End Class
