Partial Class AffichageResultats
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AffichageResultats))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EtudeRealiseePar = New System.Windows.Forms.TextBox()
        Me.DateTime = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MaitreOuvrage = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox_InfoGéné = New System.Windows.Forms.GroupBox()
        Me.NomProjet = New System.Windows.Forms.TextBox()
        Me.Adresse2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Adresse1 = New System.Windows.Forms.TextBox()
        Me.Ville = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox_DonnéesGéo = New System.Windows.Forms.GroupBox()
        Me.StationMeteo = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.NomCapteur = New System.Windows.Forms.TextBox()
        Me.Azimuth = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Slope = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.SEntreeTotale = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.SEntreeUnitaire = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.a1 = New System.Windows.Forms.TextBox()
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.Eta0 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NombreCapteur = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NbLog_Palier = New System.Windows.Forms.TextBox()
        Me.NbEtage = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SurfEchApp4 = New System.Windows.Forms.TextBox()
        Me.Ballon4 = New System.Windows.Forms.TextBox()
        Me.Type4 = New System.Windows.Forms.TextBox()
        Me.PuissanceResist4 = New System.Windows.Forms.TextBox()
        Me.ConsoEntretien4 = New System.Windows.Forms.TextBox()
        Me.SurfaceEchangeur4 = New System.Windows.Forms.TextBox()
        Me.VolBallon4 = New System.Windows.Forms.TextBox()
        Me.ConsoRef4 = New System.Windows.Forms.TextBox()
        Me.NbLogement4 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.SurfEchApp3 = New System.Windows.Forms.TextBox()
        Me.Ballon3 = New System.Windows.Forms.TextBox()
        Me.Type3 = New System.Windows.Forms.TextBox()
        Me.PuissanceResist3 = New System.Windows.Forms.TextBox()
        Me.ConsoEntretien3 = New System.Windows.Forms.TextBox()
        Me.SurfaceEchangeur3 = New System.Windows.Forms.TextBox()
        Me.VolBallon3 = New System.Windows.Forms.TextBox()
        Me.ConsoRef3 = New System.Windows.Forms.TextBox()
        Me.NbLogement3 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SurfEchApp2 = New System.Windows.Forms.TextBox()
        Me.Ballon2 = New System.Windows.Forms.TextBox()
        Me.Type2 = New System.Windows.Forms.TextBox()
        Me.PuissanceResist2 = New System.Windows.Forms.TextBox()
        Me.ConsoEntretien2 = New System.Windows.Forms.TextBox()
        Me.SurfaceEchangeur2 = New System.Windows.Forms.TextBox()
        Me.VolBallon2 = New System.Windows.Forms.TextBox()
        Me.ConsoRef2 = New System.Windows.Forms.TextBox()
        Me.NbLogement2 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SurfEchApp1 = New System.Windows.Forms.TextBox()
        Me.Ballon1 = New System.Windows.Forms.TextBox()
        Me.Type1 = New System.Windows.Forms.TextBox()
        Me.PuissanceResist1 = New System.Windows.Forms.TextBox()
        Me.ConsoEntretien1 = New System.Windows.Forms.TextBox()
        Me.SurfaceEchangeur1 = New System.Windows.Forms.TextBox()
        Me.VolBallon1 = New System.Windows.Forms.TextBox()
        Me.ConsoRef1 = New System.Windows.Forms.TextBox()
        Me.NbLogement1 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TConsAppoint = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TconsECS = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ChartCapteur = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Image = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RechercherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonnaliserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RétablirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CouperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SélectionnertoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrersousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuavantimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Fiche = New System.Windows.Forms.GroupBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.LabelCO2evite = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableauResultats = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.DataGridResultatsAnnuels = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Energie_Eco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridResultatsMensuels = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.NoyauCalcul = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_InfoGéné.SuspendLayout()
        Me.GroupBox_DonnéesGéo.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Fiche.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TableauResultats.SuspendLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.EtudeRealiseePar)
        Me.GroupBox1.Controls.Add(Me.DateTime)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.MaitreOuvrage)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 277)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 127)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Données Etudes"
        'EtudeRealiseePar
        Me.EtudeRealiseePar.BackColor = System.Drawing.Color.White
        Me.EtudeRealiseePar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtudeRealiseePar.Location = New System.Drawing.Point(124, 58)
        Me.EtudeRealiseePar.Name = "EtudeRealiseePar"
        Me.EtudeRealiseePar.ReadOnly = True
        Me.EtudeRealiseePar.Size = New System.Drawing.Size(200, 23)
        Me.EtudeRealiseePar.TabIndex = 6
        Me.EtudeRealiseePar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DateTime
        Me.DateTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime.Location = New System.Drawing.Point(124, 91)
        Me.DateTime.Name = "DateTime"
        Me.DateTime.Size = New System.Drawing.Size(200, 23)
        Me.DateTime.TabIndex = 9
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Etude réalisée par :"
        'MaitreOuvrage
        Me.MaitreOuvrage.BackColor = System.Drawing.Color.White
        Me.MaitreOuvrage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaitreOuvrage.Location = New System.Drawing.Point(124, 25)
        Me.MaitreOuvrage.Name = "MaitreOuvrage"
        Me.MaitreOuvrage.ReadOnly = True
        Me.MaitreOuvrage.Size = New System.Drawing.Size(200, 23)
        Me.MaitreOuvrage.TabIndex = 5
        Me.MaitreOuvrage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Maitre d'Ouvrage :"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date de l'étude :"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(7, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Station météorologique :"
        'GroupBox_InfoGéné
        Me.GroupBox_InfoGéné.Controls.Add(Me.NomProjet)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse2)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label3)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Adresse1)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Ville)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label8)
        Me.GroupBox_InfoGéné.Controls.Add(Me.Label1)
        Me.GroupBox_InfoGéné.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_InfoGéné.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox_InfoGéné.Location = New System.Drawing.Point(13, 128)
        Me.GroupBox_InfoGéné.Name = "GroupBox_InfoGéné"
        Me.GroupBox_InfoGéné.Size = New System.Drawing.Size(368, 143)
        Me.GroupBox_InfoGéné.TabIndex = 1
        Me.GroupBox_InfoGéné.TabStop = False
        Me.GroupBox_InfoGéné.Text = "Informations générales sur le projet"
        'NomProjet
        Me.NomProjet.BackColor = System.Drawing.Color.White
        Me.NomProjet.Location = New System.Drawing.Point(124, 22)
        Me.NomProjet.Name = "NomProjet"
        Me.NomProjet.ReadOnly = True
        Me.NomProjet.Size = New System.Drawing.Size(200, 23)
        Me.NomProjet.TabIndex = 1
        'Adresse2
        Me.Adresse2.BackColor = System.Drawing.Color.White
        Me.Adresse2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse2.Location = New System.Drawing.Point(124, 83)
        Me.Adresse2.Name = "Adresse2"
        Me.Adresse2.ReadOnly = True
        Me.Adresse2.Size = New System.Drawing.Size(200, 23)
        Me.Adresse2.TabIndex = 3
        Me.Adresse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Adresse :"
        'Adresse1
        Me.Adresse1.BackColor = System.Drawing.Color.White
        Me.Adresse1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adresse1.Location = New System.Drawing.Point(124, 52)
        Me.Adresse1.Name = "Adresse1"
        Me.Adresse1.ReadOnly = True
        Me.Adresse1.Size = New System.Drawing.Size(200, 23)
        Me.Adresse1.TabIndex = 2
        Me.Adresse1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Ville
        Me.Ville.BackColor = System.Drawing.Color.White
        Me.Ville.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ville.Location = New System.Drawing.Point(124, 112)
        Me.Ville.Name = "Ville"
        Me.Ville.ReadOnly = True
        Me.Ville.Size = New System.Drawing.Size(200, 23)
        Me.Ville.TabIndex = 4
        Me.Ville.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Ville :"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nom du projet :"
        'GroupBox_DonnéesGéo
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.StationMeteo)
        Me.GroupBox_DonnéesGéo.Controls.Add(Me.Label6)
        Me.GroupBox_DonnéesGéo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_DonnéesGéo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.GroupBox_DonnéesGéo.Location = New System.Drawing.Point(13, 410)
        Me.GroupBox_DonnéesGéo.Name = "GroupBox_DonnéesGéo"
        Me.GroupBox_DonnéesGéo.Size = New System.Drawing.Size(368, 78)
        Me.GroupBox_DonnéesGéo.TabIndex = 2
        Me.GroupBox_DonnéesGéo.TabStop = False
        Me.GroupBox_DonnéesGéo.Text = "Données géographiques"
        'StationMeteo
        Me.StationMeteo.BackColor = System.Drawing.Color.White
        Me.StationMeteo.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StationMeteo.Location = New System.Drawing.Point(154, 24)
        Me.StationMeteo.Name = "StationMeteo"
        Me.StationMeteo.ReadOnly = True
        Me.StationMeteo.Size = New System.Drawing.Size(200, 23)
        Me.StationMeteo.TabIndex = 10
        Me.StationMeteo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.NomCapteur)
        Me.GroupBox7.Controls.Add(Me.Azimuth)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.Slope)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.SEntreeTotale)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.NombreCapteur)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(13, 889)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1069, 136)
        Me.GroupBox7.TabIndex = 36
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Capteurs Solaires"
        'NomCapteur
        Me.NomCapteur.BackColor = System.Drawing.Color.White
        Me.NomCapteur.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomCapteur.Location = New System.Drawing.Point(124, 23)
        Me.NomCapteur.Name = "NomCapteur"
        Me.NomCapteur.ReadOnly = True
        Me.NomCapteur.Size = New System.Drawing.Size(393, 23)
        Me.NomCapteur.TabIndex = 39
        'Azimuth
        Me.Azimuth.BackColor = System.Drawing.Color.White
        Me.Azimuth.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Azimuth.Location = New System.Drawing.Point(458, 95)
        Me.Azimuth.Name = "Azimuth"
        Me.Azimuth.ReadOnly = True
        Me.Azimuth.Size = New System.Drawing.Size(59, 23)
        Me.Azimuth.TabIndex = 38
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(281, 98)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(164, 15)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "Orientation des capteurs (°) :"
        'Slope
        Me.Slope.BackColor = System.Drawing.Color.White
        Me.Slope.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slope.Location = New System.Drawing.Point(184, 95)
        Me.Slope.Name = "Slope"
        Me.Slope.ReadOnly = True
        Me.Slope.Size = New System.Drawing.Size(59, 23)
        Me.Slope.TabIndex = 36
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(7, 98)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(164, 15)
        Me.Label50.TabIndex = 35
        Me.Label50.Text = "Inclinaison des capteurs (°) :"
        'SEntreeTotale
        Me.SEntreeTotale.BackColor = System.Drawing.Color.White
        Me.SEntreeTotale.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEntreeTotale.Location = New System.Drawing.Point(458, 60)
        Me.SEntreeTotale.Name = "SEntreeTotale"
        Me.SEntreeTotale.ReadOnly = True
        Me.SEntreeTotale.Size = New System.Drawing.Size(59, 23)
        Me.SEntreeTotale.TabIndex = 34
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(271, 63)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(181, 15)
        Me.Label46.TabIndex = 33
        Me.Label46.Text = "Surface totale de capteurs (m²) :"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.SEntreeUnitaire)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.a1)
        Me.GroupBox8.Controls.Add(Me.a2)
        Me.GroupBox8.Controls.Add(Me.Eta0)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Location = New System.Drawing.Point(550, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(513, 119)
        Me.GroupBox8.TabIndex = 32
        Me.GroupBox8.TabStop = False
        'SEntreeUnitaire
        Me.SEntreeUnitaire.BackColor = System.Drawing.Color.White
        Me.SEntreeUnitaire.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEntreeUnitaire.Location = New System.Drawing.Point(241, 90)
        Me.SEntreeUnitaire.Name = "SEntreeUnitaire"
        Me.SEntreeUnitaire.ReadOnly = True
        Me.SEntreeUnitaire.Size = New System.Drawing.Size(59, 23)
        Me.SEntreeUnitaire.TabIndex = 31
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(15, 16)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(157, 15)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "Coefficient optique eta0 (-) :"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(15, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(201, 15)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Coefficient de pertes a2 (W/m².°C²) :"
        'a1
        Me.a1.BackColor = System.Drawing.Color.White
        Me.a1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a1.Location = New System.Drawing.Point(241, 38)
        Me.a1.Name = "a1"
        Me.a1.ReadOnly = True
        Me.a1.Size = New System.Drawing.Size(59, 23)
        Me.a1.TabIndex = 27
        'a2
        Me.a2.BackColor = System.Drawing.Color.White
        Me.a2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a2.Location = New System.Drawing.Point(241, 64)
        Me.a2.Name = "a2"
        Me.a2.ReadOnly = True
        Me.a2.Size = New System.Drawing.Size(59, 23)
        Me.a2.TabIndex = 29
        'Eta0
        Me.Eta0.BackColor = System.Drawing.Color.White
        Me.Eta0.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eta0.Location = New System.Drawing.Point(241, 12)
        Me.Eta0.Name = "Eta0"
        Me.Eta0.ReadOnly = True
        Me.Eta0.Size = New System.Drawing.Size(59, 23)
        Me.Eta0.TabIndex = 25
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(15, 40)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(197, 15)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "Coefficient de pertes a1 (W/m².°C) :"
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(15, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(164, 15)
        Me.Label41.TabIndex = 30
        Me.Label41.Text = "Surface Entrée Unitaire (m²) :"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(7, 25)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(56, 15)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Capteur :"
        'NombreCapteur
        Me.NombreCapteur.BackColor = System.Drawing.Color.White
        Me.NombreCapteur.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreCapteur.Location = New System.Drawing.Point(184, 60)
        Me.NombreCapteur.Name = "NombreCapteur"
        Me.NombreCapteur.ReadOnly = True
        Me.NombreCapteur.Size = New System.Drawing.Size(59, 23)
        Me.NombreCapteur.TabIndex = 19
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(55, 63)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(123, 15)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Nombre de capteurs :"
        'GroupBox22
        Me.GroupBox22.Controls.Add(Me.PictureBox25)
        Me.GroupBox22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GroupBox22.Location = New System.Drawing.Point(469, 112)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(610, 360)
        Me.GroupBox22.TabIndex = 35
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Schéma de principe de l'installation"
        'PictureBox25
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(6, 23)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(598, 326)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 0
        Me.PictureBox25.TabStop = False
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.NbLog_Palier)
        Me.GroupBox6.Controls.Add(Me.NbEtage)
        Me.GroupBox6.Controls.Add(Me.GroupBox11)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(13, 494)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1069, 395)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Renseignements sur le bâtiment"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(198, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 15)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Logements par palier :"
        'NbLog_Palier
        Me.NbLog_Palier.BackColor = System.Drawing.Color.White
        Me.NbLog_Palier.Location = New System.Drawing.Point(327, 22)
        Me.NbLog_Palier.Name = "NbLog_Palier"
        Me.NbLog_Palier.ReadOnly = True
        Me.NbLog_Palier.Size = New System.Drawing.Size(61, 23)
        Me.NbLog_Palier.TabIndex = 36
        'NbEtage
        Me.NbEtage.BackColor = System.Drawing.Color.White
        Me.NbEtage.Location = New System.Drawing.Point(111, 22)
        Me.NbEtage.Name = "NbEtage"
        Me.NbEtage.ReadOnly = True
        Me.NbEtage.Size = New System.Drawing.Size(52, 23)
        Me.NbEtage.TabIndex = 21
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.GroupBox5)
        Me.GroupBox11.Controls.Add(Me.GroupBox4)
        Me.GroupBox11.Controls.Add(Me.GroupBox3)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Controls.Add(Me.Label54)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.Label56)
        Me.GroupBox11.Controls.Add(Me.GroupBox2)
        Me.GroupBox11.Controls.Add(Me.Label57)
        Me.GroupBox11.Controls.Add(Me.Label58)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 56)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1055, 331)
        Me.GroupBox11.TabIndex = 33
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Caractéristiques des appartements :"
        'Label11
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(5, 290)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(185, 20)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Surface Echangeur Appoint (m²) :"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.SurfEchApp4)
        Me.GroupBox5.Controls.Add(Me.Ballon4)
        Me.GroupBox5.Controls.Add(Me.Type4)
        Me.GroupBox5.Controls.Add(Me.PuissanceResist4)
        Me.GroupBox5.Controls.Add(Me.ConsoEntretien4)
        Me.GroupBox5.Controls.Add(Me.SurfaceEchangeur4)
        Me.GroupBox5.Controls.Add(Me.VolBallon4)
        Me.GroupBox5.Controls.Add(Me.ConsoRef4)
        Me.GroupBox5.Controls.Add(Me.NbLogement4)
        Me.GroupBox5.Location = New System.Drawing.Point(835, 22)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(207, 298)
        Me.GroupBox5.TabIndex = 34
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Appartement catégorie 4"
        'SurfEchApp4
        Me.SurfEchApp4.BackColor = System.Drawing.Color.White
        Me.SurfEchApp4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfEchApp4.Location = New System.Drawing.Point(81, 265)
        Me.SurfEchApp4.Name = "SurfEchApp4"
        Me.SurfEchApp4.ReadOnly = True
        Me.SurfEchApp4.Size = New System.Drawing.Size(59, 23)
        Me.SurfEchApp4.TabIndex = 34
        'Ballon4
        Me.Ballon4.BackColor = System.Drawing.Color.White
        Me.Ballon4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ballon4.Location = New System.Drawing.Point(5, 112)
        Me.Ballon4.Name = "Ballon4"
        Me.Ballon4.ReadOnly = True
        Me.Ballon4.Size = New System.Drawing.Size(196, 23)
        Me.Ballon4.TabIndex = 33
        'Type4
        Me.Type4.BackColor = System.Drawing.Color.White
        Me.Type4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Type4.Location = New System.Drawing.Point(64, 55)
        Me.Type4.Name = "Type4"
        Me.Type4.ReadOnly = True
        Me.Type4.Size = New System.Drawing.Size(95, 23)
        Me.Type4.TabIndex = 32
        'PuissanceResist4
        Me.PuissanceResist4.BackColor = System.Drawing.Color.White
        Me.PuissanceResist4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PuissanceResist4.Location = New System.Drawing.Point(81, 234)
        Me.PuissanceResist4.Name = "PuissanceResist4"
        Me.PuissanceResist4.ReadOnly = True
        Me.PuissanceResist4.Size = New System.Drawing.Size(59, 23)
        Me.PuissanceResist4.TabIndex = 31
        'ConsoEntretien4
        Me.ConsoEntretien4.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoEntretien4.Location = New System.Drawing.Point(81, 203)
        Me.ConsoEntretien4.Name = "ConsoEntretien4"
        Me.ConsoEntretien4.ReadOnly = True
        Me.ConsoEntretien4.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien4.TabIndex = 29
        'SurfaceEchangeur4
        Me.SurfaceEchangeur4.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfaceEchangeur4.Location = New System.Drawing.Point(81, 172)
        Me.SurfaceEchangeur4.Name = "SurfaceEchangeur4"
        Me.SurfaceEchangeur4.ReadOnly = True
        Me.SurfaceEchangeur4.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur4.TabIndex = 27
        'VolBallon4
        Me.VolBallon4.BackColor = System.Drawing.Color.White
        Me.VolBallon4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VolBallon4.Location = New System.Drawing.Point(81, 141)
        Me.VolBallon4.Name = "VolBallon4"
        Me.VolBallon4.ReadOnly = True
        Me.VolBallon4.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon4.TabIndex = 25
        'ConsoRef4
        Me.ConsoRef4.BackColor = System.Drawing.Color.White
        Me.ConsoRef4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoRef4.Location = New System.Drawing.Point(81, 83)
        Me.ConsoRef4.Name = "ConsoRef4"
        Me.ConsoRef4.ReadOnly = True
        Me.ConsoRef4.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef4.TabIndex = 4
        'NbLogement4
        Me.NbLogement4.BackColor = System.Drawing.Color.White
        Me.NbLogement4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NbLogement4.Location = New System.Drawing.Point(81, 26)
        Me.NbLogement4.Name = "NbLogement4"
        Me.NbLogement4.ReadOnly = True
        Me.NbLogement4.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement4.TabIndex = 2
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.SurfEchApp3)
        Me.GroupBox4.Controls.Add(Me.Ballon3)
        Me.GroupBox4.Controls.Add(Me.Type3)
        Me.GroupBox4.Controls.Add(Me.PuissanceResist3)
        Me.GroupBox4.Controls.Add(Me.ConsoEntretien3)
        Me.GroupBox4.Controls.Add(Me.SurfaceEchangeur3)
        Me.GroupBox4.Controls.Add(Me.VolBallon3)
        Me.GroupBox4.Controls.Add(Me.ConsoRef3)
        Me.GroupBox4.Controls.Add(Me.NbLogement3)
        Me.GroupBox4.Location = New System.Drawing.Point(622, 22)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(207, 298)
        Me.GroupBox4.TabIndex = 34
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Appartement catégorie 3"
        'SurfEchApp3
        Me.SurfEchApp3.BackColor = System.Drawing.Color.White
        Me.SurfEchApp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfEchApp3.Location = New System.Drawing.Point(81, 265)
        Me.SurfEchApp3.Name = "SurfEchApp3"
        Me.SurfEchApp3.ReadOnly = True
        Me.SurfEchApp3.Size = New System.Drawing.Size(59, 23)
        Me.SurfEchApp3.TabIndex = 34
        'Ballon3
        Me.Ballon3.BackColor = System.Drawing.Color.White
        Me.Ballon3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ballon3.Location = New System.Drawing.Point(5, 112)
        Me.Ballon3.Name = "Ballon3"
        Me.Ballon3.ReadOnly = True
        Me.Ballon3.Size = New System.Drawing.Size(196, 23)
        Me.Ballon3.TabIndex = 33
        'Type3
        Me.Type3.BackColor = System.Drawing.Color.White
        Me.Type3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Type3.Location = New System.Drawing.Point(64, 55)
        Me.Type3.Name = "Type3"
        Me.Type3.ReadOnly = True
        Me.Type3.Size = New System.Drawing.Size(95, 23)
        Me.Type3.TabIndex = 32
        'PuissanceResist3
        Me.PuissanceResist3.BackColor = System.Drawing.Color.White
        Me.PuissanceResist3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PuissanceResist3.Location = New System.Drawing.Point(81, 234)
        Me.PuissanceResist3.Name = "PuissanceResist3"
        Me.PuissanceResist3.ReadOnly = True
        Me.PuissanceResist3.Size = New System.Drawing.Size(59, 23)
        Me.PuissanceResist3.TabIndex = 31
        'ConsoEntretien3
        Me.ConsoEntretien3.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoEntretien3.Location = New System.Drawing.Point(81, 203)
        Me.ConsoEntretien3.Name = "ConsoEntretien3"
        Me.ConsoEntretien3.ReadOnly = True
        Me.ConsoEntretien3.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien3.TabIndex = 29
        'SurfaceEchangeur3
        Me.SurfaceEchangeur3.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfaceEchangeur3.Location = New System.Drawing.Point(81, 172)
        Me.SurfaceEchangeur3.Name = "SurfaceEchangeur3"
        Me.SurfaceEchangeur3.ReadOnly = True
        Me.SurfaceEchangeur3.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur3.TabIndex = 27
        'VolBallon3
        Me.VolBallon3.BackColor = System.Drawing.Color.White
        Me.VolBallon3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VolBallon3.Location = New System.Drawing.Point(81, 141)
        Me.VolBallon3.Name = "VolBallon3"
        Me.VolBallon3.ReadOnly = True
        Me.VolBallon3.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon3.TabIndex = 25
        'ConsoRef3
        Me.ConsoRef3.BackColor = System.Drawing.Color.White
        Me.ConsoRef3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoRef3.Location = New System.Drawing.Point(81, 83)
        Me.ConsoRef3.Name = "ConsoRef3"
        Me.ConsoRef3.ReadOnly = True
        Me.ConsoRef3.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef3.TabIndex = 4
        'NbLogement3
        Me.NbLogement3.BackColor = System.Drawing.Color.White
        Me.NbLogement3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NbLogement3.Location = New System.Drawing.Point(81, 26)
        Me.NbLogement3.Name = "NbLogement3"
        Me.NbLogement3.ReadOnly = True
        Me.NbLogement3.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement3.TabIndex = 2
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.SurfEchApp2)
        Me.GroupBox3.Controls.Add(Me.Ballon2)
        Me.GroupBox3.Controls.Add(Me.Type2)
        Me.GroupBox3.Controls.Add(Me.PuissanceResist2)
        Me.GroupBox3.Controls.Add(Me.ConsoEntretien2)
        Me.GroupBox3.Controls.Add(Me.SurfaceEchangeur2)
        Me.GroupBox3.Controls.Add(Me.VolBallon2)
        Me.GroupBox3.Controls.Add(Me.ConsoRef2)
        Me.GroupBox3.Controls.Add(Me.NbLogement2)
        Me.GroupBox3.Location = New System.Drawing.Point(409, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(207, 298)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Appartement catégorie 2"
        'SurfEchApp2
        Me.SurfEchApp2.BackColor = System.Drawing.Color.White
        Me.SurfEchApp2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfEchApp2.Location = New System.Drawing.Point(81, 265)
        Me.SurfEchApp2.Name = "SurfEchApp2"
        Me.SurfEchApp2.ReadOnly = True
        Me.SurfEchApp2.Size = New System.Drawing.Size(59, 23)
        Me.SurfEchApp2.TabIndex = 34
        'Ballon2
        Me.Ballon2.BackColor = System.Drawing.Color.White
        Me.Ballon2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ballon2.Location = New System.Drawing.Point(5, 112)
        Me.Ballon2.Name = "Ballon2"
        Me.Ballon2.ReadOnly = True
        Me.Ballon2.Size = New System.Drawing.Size(196, 23)
        Me.Ballon2.TabIndex = 33
        'Type2
        Me.Type2.BackColor = System.Drawing.Color.White
        Me.Type2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Type2.Location = New System.Drawing.Point(64, 55)
        Me.Type2.Name = "Type2"
        Me.Type2.ReadOnly = True
        Me.Type2.Size = New System.Drawing.Size(95, 23)
        Me.Type2.TabIndex = 32
        'PuissanceResist2
        Me.PuissanceResist2.BackColor = System.Drawing.Color.White
        Me.PuissanceResist2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PuissanceResist2.Location = New System.Drawing.Point(81, 234)
        Me.PuissanceResist2.Name = "PuissanceResist2"
        Me.PuissanceResist2.ReadOnly = True
        Me.PuissanceResist2.Size = New System.Drawing.Size(59, 23)
        Me.PuissanceResist2.TabIndex = 31
        'ConsoEntretien2
        Me.ConsoEntretien2.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoEntretien2.Location = New System.Drawing.Point(81, 203)
        Me.ConsoEntretien2.Name = "ConsoEntretien2"
        Me.ConsoEntretien2.ReadOnly = True
        Me.ConsoEntretien2.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien2.TabIndex = 29
        'SurfaceEchangeur2
        Me.SurfaceEchangeur2.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfaceEchangeur2.Location = New System.Drawing.Point(81, 172)
        Me.SurfaceEchangeur2.Name = "SurfaceEchangeur2"
        Me.SurfaceEchangeur2.ReadOnly = True
        Me.SurfaceEchangeur2.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur2.TabIndex = 27
        'VolBallon2
        Me.VolBallon2.BackColor = System.Drawing.Color.White
        Me.VolBallon2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VolBallon2.Location = New System.Drawing.Point(81, 141)
        Me.VolBallon2.Name = "VolBallon2"
        Me.VolBallon2.ReadOnly = True
        Me.VolBallon2.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon2.TabIndex = 25
        'ConsoRef2
        Me.ConsoRef2.BackColor = System.Drawing.Color.White
        Me.ConsoRef2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoRef2.Location = New System.Drawing.Point(81, 83)
        Me.ConsoRef2.Name = "ConsoRef2"
        Me.ConsoRef2.ReadOnly = True
        Me.ConsoRef2.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef2.TabIndex = 4
        'NbLogement2
        Me.NbLogement2.BackColor = System.Drawing.Color.White
        Me.NbLogement2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NbLogement2.Location = New System.Drawing.Point(81, 26)
        Me.NbLogement2.Name = "NbLogement2"
        Me.NbLogement2.ReadOnly = True
        Me.NbLogement2.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement2.TabIndex = 2
        'Label52
        Me.Label52.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(5, 252)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(181, 30)
        Me.Label52.TabIndex = 30
        Me.Label52.Text = "Puissance résistance élec appoint (W) :"
        'Label53
        Me.Label53.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(5, 218)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(181, 30)
        Me.Label53.TabIndex = 28
        Me.Label53.Text = "Constante refroidissement (kWh/24h) :"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(5, 197)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(181, 15)
        Me.Label54.TabIndex = 26
        Me.Label54.Text = "Surface Echangeur Solaire (m²) :"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(6, 166)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(81, 15)
        Me.Label55.TabIndex = 24
        Me.Label55.Text = "Volume (m3) :"
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(5, 133)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 15)
        Me.Label56.TabIndex = 22
        Me.Label56.Text = "Ballon :"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.SurfEchApp1)
        Me.GroupBox2.Controls.Add(Me.Ballon1)
        Me.GroupBox2.Controls.Add(Me.Type1)
        Me.GroupBox2.Controls.Add(Me.PuissanceResist1)
        Me.GroupBox2.Controls.Add(Me.ConsoEntretien1)
        Me.GroupBox2.Controls.Add(Me.SurfaceEchangeur1)
        Me.GroupBox2.Controls.Add(Me.VolBallon1)
        Me.GroupBox2.Controls.Add(Me.ConsoRef1)
        Me.GroupBox2.Controls.Add(Me.NbLogement1)
        Me.GroupBox2.Location = New System.Drawing.Point(196, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(207, 298)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Appartement catégorie 1"
        'SurfEchApp1
        Me.SurfEchApp1.BackColor = System.Drawing.Color.White
        Me.SurfEchApp1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfEchApp1.Location = New System.Drawing.Point(81, 265)
        Me.SurfEchApp1.Name = "SurfEchApp1"
        Me.SurfEchApp1.ReadOnly = True
        Me.SurfEchApp1.Size = New System.Drawing.Size(59, 23)
        Me.SurfEchApp1.TabIndex = 34
        'Ballon1
        Me.Ballon1.BackColor = System.Drawing.Color.White
        Me.Ballon1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ballon1.Location = New System.Drawing.Point(5, 112)
        Me.Ballon1.Name = "Ballon1"
        Me.Ballon1.ReadOnly = True
        Me.Ballon1.Size = New System.Drawing.Size(196, 23)
        Me.Ballon1.TabIndex = 33
        'Type1
        Me.Type1.BackColor = System.Drawing.Color.White
        Me.Type1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Type1.Location = New System.Drawing.Point(64, 55)
        Me.Type1.Name = "Type1"
        Me.Type1.ReadOnly = True
        Me.Type1.Size = New System.Drawing.Size(95, 23)
        Me.Type1.TabIndex = 32
        'PuissanceResist1
        Me.PuissanceResist1.BackColor = System.Drawing.Color.White
        Me.PuissanceResist1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PuissanceResist1.Location = New System.Drawing.Point(81, 234)
        Me.PuissanceResist1.Name = "PuissanceResist1"
        Me.PuissanceResist1.ReadOnly = True
        Me.PuissanceResist1.Size = New System.Drawing.Size(59, 23)
        Me.PuissanceResist1.TabIndex = 31
        'ConsoEntretien1
        Me.ConsoEntretien1.BackColor = System.Drawing.Color.White
        Me.ConsoEntretien1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoEntretien1.Location = New System.Drawing.Point(81, 203)
        Me.ConsoEntretien1.Name = "ConsoEntretien1"
        Me.ConsoEntretien1.ReadOnly = True
        Me.ConsoEntretien1.Size = New System.Drawing.Size(59, 23)
        Me.ConsoEntretien1.TabIndex = 29
        'SurfaceEchangeur1
        Me.SurfaceEchangeur1.BackColor = System.Drawing.Color.White
        Me.SurfaceEchangeur1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SurfaceEchangeur1.Location = New System.Drawing.Point(81, 172)
        Me.SurfaceEchangeur1.Name = "SurfaceEchangeur1"
        Me.SurfaceEchangeur1.ReadOnly = True
        Me.SurfaceEchangeur1.Size = New System.Drawing.Size(59, 23)
        Me.SurfaceEchangeur1.TabIndex = 27
        'VolBallon1
        Me.VolBallon1.BackColor = System.Drawing.Color.White
        Me.VolBallon1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VolBallon1.Location = New System.Drawing.Point(81, 141)
        Me.VolBallon1.Name = "VolBallon1"
        Me.VolBallon1.ReadOnly = True
        Me.VolBallon1.Size = New System.Drawing.Size(59, 23)
        Me.VolBallon1.TabIndex = 25
        'ConsoRef1
        Me.ConsoRef1.BackColor = System.Drawing.Color.White
        Me.ConsoRef1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ConsoRef1.Location = New System.Drawing.Point(81, 83)
        Me.ConsoRef1.Name = "ConsoRef1"
        Me.ConsoRef1.ReadOnly = True
        Me.ConsoRef1.Size = New System.Drawing.Size(59, 23)
        Me.ConsoRef1.TabIndex = 4
        'NbLogement1
        Me.NbLogement1.BackColor = System.Drawing.Color.White
        Me.NbLogement1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NbLogement1.Location = New System.Drawing.Point(81, 26)
        Me.NbLogement1.Name = "NbLogement1"
        Me.NbLogement1.ReadOnly = True
        Me.NbLogement1.Size = New System.Drawing.Size(59, 23)
        Me.NbLogement1.TabIndex = 2
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(5, 104)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(141, 15)
        Me.Label57.TabIndex = 20
        Me.Label57.Text = "Consommation ECS (l/j) :"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(5, 76)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(120, 15)
        Me.Label58.TabIndex = 18
        Me.Label58.Text = "Type d'appartement :"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(5, 47)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(56, 15)
        Me.Label59.TabIndex = 16
        Me.Label59.Text = "Nombre :"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.TConsAppoint)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.TconsECS)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Location = New System.Drawing.Point(397, 13)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(654, 42)
        Me.GroupBox9.TabIndex = 35
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Température de consigne"
        'TConsAppoint
        Me.TConsAppoint.BackColor = System.Drawing.Color.White
        Me.TConsAppoint.Location = New System.Drawing.Point(579, 14)
        Me.TConsAppoint.Name = "TConsAppoint"
        Me.TConsAppoint.ReadOnly = True
        Me.TConsAppoint.Size = New System.Drawing.Size(59, 23)
        Me.TConsAppoint.TabIndex = 19
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(354, 17)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(218, 15)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "Température de consigne de l'appoint :"
        'TconsECS
        Me.TconsECS.BackColor = System.Drawing.Color.White
        Me.TconsECS.Location = New System.Drawing.Point(218, 14)
        Me.TconsECS.Name = "TconsECS"
        Me.TconsECS.ReadOnly = True
        Me.TconsECS.Size = New System.Drawing.Size(59, 23)
        Me.TconsECS.TabIndex = 17
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(17, 17)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(194, 15)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Température de consigne de l'ECS :"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 15)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Nombre d'étages :"
        'PictureBox1
        Me.PictureBox1.Image = My.Resources.Resources.Titre
        Me.PictureBox1.Location = New System.Drawing.Point(7, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(376, 101)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        'PictureBox2
        Me.PictureBox2.Image = My.Resources.Resources.Logo
        Me.PictureBox2.Location = New System.Drawing.Point(779, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(300, 77)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(829, 1062)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(267, 17)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Energie fournie par les capteurs solaires (kWh)"
        'ChartCapteur
        ChartArea1.Name = "ChartArea1"
        Me.ChartCapteur.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.ChartCapteur.Legends.Add(Legend1)
        Me.ChartCapteur.Location = New System.Drawing.Point(785, 1087)
        Me.ChartCapteur.Name = "ChartCapteur"
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.DarkOrange
        Series1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.Legend = "Legend1"
        Series1.LegendText = "QCapteur"
        Series1.Name = "Series1"
        Series1.ShadowColor = System.Drawing.Color.Transparent
        Me.ChartCapteur.Series.Add(Series1)
        Me.ChartCapteur.Size = New System.Drawing.Size(331, 265)
        Me.ChartCapteur.TabIndex = 41
        Me.ChartCapteur.Text = "Chart7"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 1572)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(364, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Cet outil a été developpé par le Laboratoire Exemple dans le cadre du projet EVREDEX."
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Image, Me.QuitterToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1114, 24)
        Me.MenuStrip1.TabIndex = 44
        Me.MenuStrip1.Text = "MenuStrip1"
        'Image
        Me.Image.Name = "Image"
        Me.Image.Size = New System.Drawing.Size(163, 20)
        Me.Image.Text = "Créer une image de la fiche"
        'QuitterToolStripMenuItem1
        Me.QuitterToolStripMenuItem1.Name = "QuitterToolStripMenuItem1"
        Me.QuitterToolStripMenuItem1.Size = New System.Drawing.Size(97, 20)
        Me.QuitterToolStripMenuItem1.Text = "Fermer la fiche"
        'SommaireToolStripMenuItem
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SommaireToolStripMenuItem.Text = "&Sommaire"
        'IndexToolStripMenuItem
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.IndexToolStripMenuItem.Text = "&Index"
        'RechercherToolStripMenuItem
        Me.RechercherToolStripMenuItem.Name = "RechercherToolStripMenuItem"
        Me.RechercherToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.RechercherToolStripMenuItem.Text = "&Rechercher"
        'toolStripSeparator5
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(6, 6)
        'ÀproposdeToolStripMenuItem
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        Me.ÀproposdeToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.ÀproposdeToolStripMenuItem.Text = "À &propos de..."
        'PersonnaliserToolStripMenuItem
        Me.PersonnaliserToolStripMenuItem.Name = "PersonnaliserToolStripMenuItem"
        Me.PersonnaliserToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.PersonnaliserToolStripMenuItem.Text = "&Personnaliser"
        'OptionsToolStripMenuItem
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        'AnnulerToolStripMenuItem
        Me.AnnulerToolStripMenuItem.Name = "AnnulerToolStripMenuItem"
        Me.AnnulerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.AnnulerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.AnnulerToolStripMenuItem.Text = "&Annuler"
        'RétablirToolStripMenuItem
        Me.RétablirToolStripMenuItem.Name = "RétablirToolStripMenuItem"
        Me.RétablirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RétablirToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.RétablirToolStripMenuItem.Text = "&Rétablir"
        'toolStripSeparator3
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(6, 6)
        'CouperToolStripMenuItem
        Me.CouperToolStripMenuItem.Image = CType(resources.GetObject("CouperToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CouperToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CouperToolStripMenuItem.Name = "CouperToolStripMenuItem"
        Me.CouperToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CouperToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CouperToolStripMenuItem.Text = "&Couper"
        'CopierToolStripMenuItem
        Me.CopierToolStripMenuItem.Image = CType(resources.GetObject("CopierToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopierToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopierToolStripMenuItem.Name = "CopierToolStripMenuItem"
        Me.CopierToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopierToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CopierToolStripMenuItem.Text = "Co&pier"
        'CollerToolStripMenuItem
        Me.CollerToolStripMenuItem.Image = CType(resources.GetObject("CollerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CollerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CollerToolStripMenuItem.Name = "CollerToolStripMenuItem"
        Me.CollerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.CollerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.CollerToolStripMenuItem.Text = "Co&ller"
        'toolStripSeparator4
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(6, 6)
        'SélectionnertoutToolStripMenuItem
        Me.SélectionnertoutToolStripMenuItem.Name = "SélectionnertoutToolStripMenuItem"
        Me.SélectionnertoutToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.SélectionnertoutToolStripMenuItem.Text = "Sélectio&nner tout"
        'NouveauToolStripMenuItem
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        'OuvrirToolStripMenuItem
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir"
        'toolStripSeparator
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 6)
        'EnregistrerToolStripMenuItem
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        'EnregistrersousToolStripMenuItem
        Me.EnregistrersousToolStripMenuItem.Name = "EnregistrersousToolStripMenuItem"
        Me.EnregistrersousToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.EnregistrersousToolStripMenuItem.Text = "Enregistrer &sous"
        'toolStripSeparator1
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 6)
        'ImprimerToolStripMenuItem
        Me.ImprimerToolStripMenuItem.Image = CType(resources.GetObject("ImprimerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImprimerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        'AperçuavantimpressionToolStripMenuItem
        Me.AperçuavantimpressionToolStripMenuItem.Image = CType(resources.GetObject("AperçuavantimpressionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AperçuavantimpressionToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AperçuavantimpressionToolStripMenuItem.Name = "AperçuavantimpressionToolStripMenuItem"
        Me.AperçuavantimpressionToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.AperçuavantimpressionToolStripMenuItem.Text = "Aperçu a&vant impression"
        'toolStripSeparator2
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(6, 6)
        'QuitterToolStripMenuItem
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        'Fiche
        Me.Fiche.Controls.Add(Me.PictureBox3)
        Me.Fiche.Controls.Add(Me.GroupBox24)
        Me.Fiche.Controls.Add(Me.TableauResultats)
        Me.Fiche.Controls.Add(Me.NoyauCalcul)
        Me.Fiche.Controls.Add(Me.PictureBox1)
        Me.Fiche.Controls.Add(Me.Label10)
        Me.Fiche.Controls.Add(Me.PictureBox2)
        Me.Fiche.Controls.Add(Me.ChartCapteur)
        Me.Fiche.Controls.Add(Me.Label9)
        Me.Fiche.Controls.Add(Me.GroupBox22)
        Me.Fiche.Controls.Add(Me.GroupBox_InfoGéné)
        Me.Fiche.Controls.Add(Me.GroupBox1)
        Me.Fiche.Controls.Add(Me.GroupBox7)
        Me.Fiche.Controls.Add(Me.GroupBox_DonnéesGéo)
        Me.Fiche.Controls.Add(Me.GroupBox6)
        Me.Fiche.Location = New System.Drawing.Point(5, 25)
        Me.Fiche.Name = "Fiche"
        Me.Fiche.Size = New System.Drawing.Size(1122, 1594)
        Me.Fiche.TabIndex = 45
        Me.Fiche.TabStop = False
        'GroupBox24
        Me.GroupBox24.Controls.Add(Me.LabelCO2evite)
        Me.GroupBox24.Controls.Add(Me.Label4)
        Me.GroupBox24.Controls.Add(Me.Label12)
        Me.GroupBox24.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox24.Location = New System.Drawing.Point(13, 1502)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(771, 59)
        Me.GroupBox24.TabIndex = 47
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Bilan environnemental"
        'LabelCO2evite
        Me.LabelCO2evite.AutoSize = True
        Me.LabelCO2evite.Location = New System.Drawing.Point(284, 27)
        Me.LabelCO2evite.Name = "LabelCO2evite"
        Me.LabelCO2evite.Size = New System.Drawing.Size(0, 14)
        Me.LabelCO2evite.TabIndex = 2
        'Label4
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(447, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(314, 42)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Les émissions de CO2 évitées sont calculées à partir de l'Energie Solaire Utile, " & _
            "du rendement du générateur d'appoint, et du contenu CO2 relatif à l'arrêté du 8 f" & _
            "évrier 2012 relatif au DPE."
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(53, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(201, 14)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Emission de CO2 évité (kg CO2/an) : "
        'TableauResultats
        Me.TableauResultats.Controls.Add(Me.Label33)
        Me.TableauResultats.Controls.Add(Me.Label15)
        Me.TableauResultats.Controls.Add(Me.Label71)
        Me.TableauResultats.Controls.Add(Me.Label73)
        Me.TableauResultats.Controls.Add(Me.Label68)
        Me.TableauResultats.Controls.Add(Me.Label65)
        Me.TableauResultats.Controls.Add(Me.Label66)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsAnnuels)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsMensuels)
        Me.TableauResultats.Controls.Add(Me.Label91)
        Me.TableauResultats.Controls.Add(Me.Label92)
        Me.TableauResultats.Controls.Add(Me.Label94)
        Me.TableauResultats.Controls.Add(Me.Label96)
        Me.TableauResultats.Controls.Add(Me.Label76)
        Me.TableauResultats.Controls.Add(Me.Label78)
        Me.TableauResultats.Controls.Add(Me.Label80)
        Me.TableauResultats.Controls.Add(Me.Label82)
        Me.TableauResultats.Controls.Add(Me.Label72)
        Me.TableauResultats.Controls.Add(Me.Label74)
        Me.TableauResultats.Controls.Add(Me.Label69)
        Me.TableauResultats.Controls.Add(Me.Label67)
        Me.TableauResultats.Controls.Add(Me.Label70)
        Me.TableauResultats.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableauResultats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.TableauResultats.Location = New System.Drawing.Point(13, 1026)
        Me.TableauResultats.Name = "TableauResultats"
        Me.TableauResultats.Size = New System.Drawing.Size(771, 476)
        Me.TableauResultats.TabIndex = 46
        Me.TableauResultats.TabStop = False
        Me.TableauResultats.Text = "Bilan énergétique"
        'Label33
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(665, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 65)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "Energie Solaire Utile [kWh]"
        'Label15
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(65, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 65)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Irradiation sur plan capteurs [kWh/m²]"
        'Label71
        Me.Label71.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(365, 18)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 62)
        Me.Label71.TabIndex = 61
        Me.Label71.Text = "Energie totale fournie à l'ECS [kWh]"
        'Label73
        Me.Label73.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(265, 18)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(100, 65)
        Me.Label73.TabIndex = 60
        Me.Label73.Text = "Energie Appoint [kWh]"
        'Label68
        Me.Label68.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(565, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 62)
        Me.Label68.TabIndex = 59
        Me.Label68.Text = "Taux de couverture solaire [%]"
        'Label65
        Me.Label65.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(465, 18)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 65)
        Me.Label65.TabIndex = 58
        Me.Label65.Text = "Taux de satisfaction des besoins ECS [%]"
        'Label66
        Me.Label66.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(165, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(102, 65)
        Me.Label66.TabIndex = 57
        Me.Label66.Text = "Energie solaire ballon [kWh]"
        'DataGridResultatsAnnuels
        Me.DataGridResultatsAnnuels.AllowUserToAddRows = False
        Me.DataGridResultatsAnnuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsAnnuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsAnnuels.AllowUserToResizeRows = False
        Me.DataGridResultatsAnnuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsAnnuels.ColumnHeadersVisible = False
        Me.DataGridResultatsAnnuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.Energie_Eco})
        Me.DataGridResultatsAnnuels.Location = New System.Drawing.Point(65, 434)
        Me.DataGridResultatsAnnuels.Name = "DataGridResultatsAnnuels"
        Me.DataGridResultatsAnnuels.ReadOnly = True
        Me.DataGridResultatsAnnuels.RowHeadersVisible = False
        Me.DataGridResultatsAnnuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsAnnuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsAnnuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsAnnuels.Size = New System.Drawing.Size(702, 31)
        Me.DataGridResultatsAnnuels.TabIndex = 55
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Irradiation"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn2.FillWeight = 90.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Solaire"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn3.HeaderText = "Appoint"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn4.HeaderText = "ECS"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn5.HeaderText = "TauxSatisfaction"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn6.HeaderText = "TauxCouverture"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Energie_Eco
        Me.Energie_Eco.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        Me.Energie_Eco.DefaultCellStyle = DataGridViewCellStyle34
        Me.Energie_Eco.HeaderText = "EnergieSolaireUtile"
        Me.Energie_Eco.Name = "Energie_Eco"
        Me.Energie_Eco.ReadOnly = True
        'DataGridResultatsMensuels
        Me.DataGridResultatsMensuels.AllowUserToAddRows = False
        Me.DataGridResultatsMensuels.AllowUserToDeleteRows = False
        Me.DataGridResultatsMensuels.AllowUserToResizeColumns = False
        Me.DataGridResultatsMensuels.AllowUserToResizeRows = False
        Me.DataGridResultatsMensuels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridResultatsMensuels.ColumnHeadersVisible = False
        Me.DataGridResultatsMensuels.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.DataGridViewTextBoxColumn8})
        Me.DataGridResultatsMensuels.Location = New System.Drawing.Point(65, 86)
        Me.DataGridResultatsMensuels.Name = "DataGridResultatsMensuels"
        Me.DataGridResultatsMensuels.ReadOnly = True
        Me.DataGridResultatsMensuels.RowHeadersVisible = False
        Me.DataGridResultatsMensuels.RowTemplate.ReadOnly = True
        Me.DataGridResultatsMensuels.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResultatsMensuels.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridResultatsMensuels.Size = New System.Drawing.Size(702, 339)
        Me.DataGridResultatsMensuels.TabIndex = 17
        'Column1
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column1.FillWeight = 90.0!
        Me.Column1.HeaderText = "Irradiation"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Column2
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column2.FillWeight = 90.0!
        Me.Column2.HeaderText = "Solaire"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Column3
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column3.HeaderText = "Appoint"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Column4
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column4.HeaderText = "ECS"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Column5
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column5.HeaderText = "SatisfactionBesoins"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Column6
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column6.HeaderText = "Taux de couverture"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn8.HeaderText = "EnergieSolaireUtile"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(3, 442)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(34, 15)
        Me.Label91.TabIndex = 51
        Me.Label91.Text = "Total"
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(3, 403)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(61, 15)
        Me.Label92.TabIndex = 50
        Me.Label92.Text = "Décembre"
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(3, 375)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(62, 15)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "Novembre"
        'Label96
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(3, 347)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(51, 15)
        Me.Label96.TabIndex = 44
        Me.Label96.Text = "Octobre"
        'Label76
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(3, 319)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 15)
        Me.Label76.TabIndex = 41
        Me.Label76.Text = "Septembre"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(3, 291)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(32, 15)
        Me.Label78.TabIndex = 38
        Me.Label78.Text = "Aout"
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(3, 263)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 15)
        Me.Label80.TabIndex = 35
        Me.Label80.Text = "Juillet"
        'Label82
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(3, 235)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 15)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "Juin"
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(3, 207)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(29, 15)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "Mai"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(3, 179)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(33, 15)
        Me.Label74.TabIndex = 26
        Me.Label74.Text = "Avril"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(3, 151)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(36, 15)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Mars"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(3, 123)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 15)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Février"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(3, 95)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(46, 15)
        Me.Label70.TabIndex = 14
        Me.Label70.Text = "Janvier"
        'NoyauCalcul
        Me.NoyauCalcul.AutoSize = True
        Me.NoyauCalcul.Location = New System.Drawing.Point(705, 1572)
        Me.NoyauCalcul.Name = "NoyauCalcul"
        Me.NoyauCalcul.Size = New System.Drawing.Size(145, 13)
        Me.NoyauCalcul.TabIndex = 45
        Me.NoyauCalcul.Text = "Affichage du noyau de calcul"
        'PictureBox3
        Me.PictureBox3.Image = My.Resources.Resources.LogoEVREDEX
        Me.PictureBox3.Location = New System.Drawing.Point(389, 14)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(102, 101)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 49
        Me.PictureBox3.TabStop = False
        'AffichageResultats
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1131, 759)
        Me.Controls.Add(Me.Fiche)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1122, 736)
        Me.Name = "AffichageResultats"
        Me.Text = "Fiche de synthèse des Resultats"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_InfoGéné.ResumeLayout(False)
        Me.GroupBox_InfoGéné.PerformLayout()
        Me.GroupBox_DonnéesGéo.ResumeLayout(False)
        Me.GroupBox_DonnéesGéo.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Fiche.ResumeLayout(False)
        Me.Fiche.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TableauResultats.ResumeLayout(False)
        Me.TableauResultats.PerformLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
