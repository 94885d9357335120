Partial Class Principal
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NouveauProjetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NouveauProjetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OuvrirUnProjetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FermerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SauvegarderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SauvergarderSousToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FermerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AfficherLaideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AProposDe_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RechercheWeb_picto = New System.Windows.Forms.PictureBox
        Me.Help_DonneesGeo_Picto = New System.Windows.Forms.PictureBox
        Me.TConsAppoint = New System.Windows.Forms.TextBox
        Me.TconsECS = New System.Windows.Forms.TextBox
        Me.NbEtageBox = New System.Windows.Forms.ComboBox
        Me.StationMeteo = New System.Windows.Forms.ComboBox
        Me.NbLog_PalierBox = New System.Windows.Forms.ComboBox
        Me.Ballon1Icon = New System.Windows.Forms.PictureBox
        Me.Ballon2Icon = New System.Windows.Forms.PictureBox
        Me.Ballon3Icon = New System.Windows.Forms.PictureBox
        Me.Ballon4Icon = New System.Windows.Forms.PictureBox
        Me.Help_Batiment_Picto = New System.Windows.Forms.PictureBox
        Me.Help_TempConsigne_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Appartement1_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Appartement2_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Appartement4_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Appartement3_Picto = New System.Windows.Forms.PictureBox
        Me.Help_CapteursSolaires_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Matlab_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Rapport_Picto = New System.Windows.Forms.PictureBox
        Me.Help_Picto_Bilan = New System.Windows.Forms.PictureBox
        Me.Help_Picto_Environnement = New System.Windows.Forms.PictureBox
        Me.TabPage_Resultats = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.LabelCO2evite = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.ExportResultat = New System.Windows.Forms.Button
        Me.AffichageRapport = New System.Windows.Forms.Button
        Me.AffichageRapport2 = New System.Windows.Forms.Button
        Me.TestMatlabTRNSYS = New System.Windows.Forms.Button
        Me.TRNSYS_GroupBox = New System.Windows.Forms.GroupBox
        Me.CalculTRNSYS = New System.Windows.Forms.Button
        Me.Matlab_GroupBox = New System.Windows.Forms.GroupBox
        Me.ChargementNoyauCalcul = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Matlab_Generation = New System.Windows.Forms.Button
        Me.TableauResultats = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.DataGridResultatsAnnuels = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Energie_Eco = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label15 = New System.Windows.Forms.Label
        Me.DataGridResultatsMensuels = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.ChartCapteur = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.ChartECS = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.TabPage_Config = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Azimuth = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Slope = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.SEntreeTotale = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.SEntreeUnitaire = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.a1 = New System.Windows.Forms.TextBox
        Me.a2 = New System.Windows.Forms.TextBox
        Me.Eta0 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.ComboNomCapteur = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.NombreCapteur = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.ComboEnergieAppoint = New System.Windows.Forms.ComboBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Conso4_Icon = New System.Windows.Forms.PictureBox
        Me.CaracAppoint4 = New System.Windows.Forms.TextBox
        Me.LabelAppoint4 = New System.Windows.Forms.Label
        Me.ConsoEntretien4 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.SurfaceEchangeur4 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.VolBallon4 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBallon4 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ConsoRef4 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TypeLogement4 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.NbLogement4 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Conso2_Icon = New System.Windows.Forms.PictureBox
        Me.CaracAppoint2 = New System.Windows.Forms.TextBox
        Me.LabelAppoint2 = New System.Windows.Forms.Label
        Me.ConsoEntretien2 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.SurfaceEchangeur2 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.VolBallon2 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBallon2 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ConsoRef2 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TypeLogement2 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.NbLogement2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Conso3_Icon = New System.Windows.Forms.PictureBox
        Me.CaracAppoint3 = New System.Windows.Forms.TextBox
        Me.LabelAppoint3 = New System.Windows.Forms.Label
        Me.ConsoEntretien3 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.SurfaceEchangeur3 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.VolBallon3 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBallon3 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ConsoRef3 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TypeLogement3 = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.NbLogement3 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Conso1_Icon = New System.Windows.Forms.PictureBox
        Me.CaracAppoint1 = New System.Windows.Forms.TextBox
        Me.LabelAppoint1 = New System.Windows.Forms.Label
        Me.ConsoEntretien1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.SurfaceEchangeur1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.VolBallon1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBallon1 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ConsoRef1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TypeLogement1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.NbLogement1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage_InfoGéné = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.EtudeRealiseePar = New System.Windows.Forms.TextBox
        Me.DateTime = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.MaitreOuvrage = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.GroupBox_DonnéesGéo = New System.Windows.Forms.GroupBox
        Me.GroupBox_DonneesClimatiques_Fichier = New System.Windows.Forms.GroupBox
        Me.LabelFichierMeteo_Irrad = New System.Windows.Forms.Label
        Me.LabelFichierMeteo_TempExt = New System.Windows.Forms.Label
        Me.LabelFichierMeteo_Lat = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label_NomFichierClimatique = New System.Windows.Forms.Label
        Me.Button_SelectionnerFichierClimatique = New System.Windows.Forms.Button
        Me.RadioButton_DonneesClimatiques_Fichier = New System.Windows.Forms.RadioButton
        Me.RadioButton_DonneesClimatiques_Biblio = New System.Windows.Forms.RadioButton
        Me.GroupBox_InfoGéné = New System.Windows.Forms.GroupBox
        Me.NomProjet = New System.Windows.Forms.TextBox
        Me.Adresse2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Adresse1 = New System.Windows.Forms.TextBox
        Me.Ville = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.InfoGene = New System.Windows.Forms.TabControl
        Me.TabPage_Matériel = New System.Windows.Forms.TabPage
        Me.TabBallons = New System.Windows.Forms.TabControl
        Me.TabCapteurs = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RadioButtonAvisTechnique = New System.Windows.Forms.RadioButton
        Me.RadioButtonKeymark = New System.Windows.Forms.RadioButton
        Me.RadioButtonPerformance = New System.Windows.Forms.RadioButton
        Me.GraphRendementCapteur = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TextDateAvisTech = New System.Windows.Forms.TextBox
        Me.TextAvisTechnique = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextTypeCapteur = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.EnregistreCapteur = New System.Windows.Forms.Button
        Me.EnregistreNouveauCapteur = New System.Windows.Forms.Button
        Me.TextSE = New System.Windows.Forms.TextBox
        Me.TextSHT = New System.Windows.Forms.TextBox
        Me.TextModele = New System.Windows.Forms.TextBox
        Me.TextFabricant = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextDateCertif = New System.Windows.Forms.TextBox
        Me.TextCertifKeymark = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextB0 = New System.Windows.Forms.TextBox
        Me.TextC = New System.Windows.Forms.TextBox
        Me.TextA2 = New System.Windows.Forms.TextBox
        Me.TextA1 = New System.Windows.Forms.TextBox
        Me.TextEta0 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.ComboCapteur = New System.Windows.Forms.ComboBox
        Me.WebBrowserCapteur = New System.Windows.Forms.WebBrowser
        Me.TabBallonStockage = New System.Windows.Forms.TabPage
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.ImageBallon = New System.Windows.Forms.PictureBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Text_TCons_App = New System.Windows.Forms.TextBox
        Me.GroupBox_AppointPAC = New System.Windows.Forms.GroupBox
        Me.TextBox_HPAC_Haut = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBox_HPAC_Bas = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.GroupBox_AppointElec = New System.Windows.Forms.GroupBox
        Me.TextBox_HRElec = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBox_PRElec = New System.Windows.Forms.TextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.Radio_AppointPAC = New System.Windows.Forms.RadioButton
        Me.GroupBox_AppointHydrau = New System.Windows.Forms.GroupBox
        Me.TextEchApp_HEchApp = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.TextEchApp_HApp = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.RadioEchApp_Surf = New System.Windows.Forms.RadioButton
        Me.RadioEchApp_UA = New System.Windows.Forms.RadioButton
        Me.TextEchApp_Surf = New System.Windows.Forms.TextBox
        Me.TextEchApp_UA = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Radio_AppointElec = New System.Windows.Forms.RadioButton
        Me.Radio_AppointHydrau = New System.Windows.Forms.RadioButton
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.TextHauteur = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.TextVolume = New System.Windows.Forms.TextBox
        Me.TextDiametre = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextFabricantBallon = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextModeleBallon = New System.Windows.Forms.TextBox
        Me.EnregistreBallon = New System.Windows.Forms.Button
        Me.EnregistreNouveauBallon = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextEchSol_HR = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.RadioEchSol_Surf = New System.Windows.Forms.RadioButton
        Me.RadioEchSol_UA = New System.Windows.Forms.RadioButton
        Me.TextEchSol_Surf = New System.Windows.Forms.TextBox
        Me.TextEchSol_UA = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RadioPertes_Theo = New System.Windows.Forms.RadioButton
        Me.RadioPertes_CR = New System.Windows.Forms.RadioButton
        Me.RadioPertes_CE = New System.Windows.Forms.RadioButton
        Me.RadioPertes_UA = New System.Windows.Forms.RadioButton
        Me.TextPertes_EpIso = New System.Windows.Forms.TextBox
        Me.TextPertes_LambdaIso = New System.Windows.Forms.TextBox
        Me.TextPertes_CR = New System.Windows.Forms.TextBox
        Me.TextPertes_CE = New System.Windows.Forms.TextBox
        Me.TextPertes_UA = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.ComboBallon = New System.Windows.Forms.ComboBox
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.dlgPrintPreview = New System.Windows.Forms.PrintPreviewDialog
        Me.dlgPrint = New System.Windows.Forms.PrintDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog_FichierClimatique = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1.SuspendLayout()
        CType(Me.RechercheWeb_picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_DonneesGeo_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ballon1Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ballon2Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ballon3Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ballon4Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Batiment_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_TempConsigne_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Appartement1_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Appartement2_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Appartement4_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Appartement3_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_CapteursSolaires_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Matlab_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Rapport_Picto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Picto_Bilan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help_Picto_Environnement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Resultats.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TRNSYS_GroupBox.SuspendLayout()
        Me.Matlab_GroupBox.SuspendLayout()
        Me.TableauResultats.SuspendLayout()
        CType(Me.DataGridResultatsAnnuels, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResultatsMensuels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.ChartCapteur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartECS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Config.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Conso4_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Conso2_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Conso3_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Conso1_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_InfoGéné.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_DonnéesGéo.SuspendLayout()
        Me.GroupBox_DonneesClimatiques_Fichier.SuspendLayout()
        Me.GroupBox_InfoGéné.SuspendLayout()
        Me.InfoGene.SuspendLayout()
        Me.TabPage_Matériel.SuspendLayout()
        Me.TabBallons.SuspendLayout()
        Me.TabCapteurs.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.GraphRendementCapteur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabBallonStockage.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.ImageBallon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox_AppointPAC.SuspendLayout()
        Me.GroupBox_AppointElec.SuspendLayout()
        Me.GroupBox_AppointHydrau.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauProjetToolStripMenuItem, Me.FermerToolStripMenuItem, Me.ImprimerToolStripMenuItem, Me.FermerToolStripMenuItem1})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.FichierToolStripMenuItem.Text = "Fichier"
        '
        'NouveauProjetToolStripMenuItem
        '
        Me.NouveauProjetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauProjetToolStripMenuItem1, Me.OuvrirUnProjetToolStripMenuItem})
        Me.NouveauProjetToolStripMenuItem.Name = "NouveauProjetToolStripMenuItem"
        Me.NouveauProjetToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.NouveauProjetToolStripMenuItem.Text = "Projet"
        '
        'NouveauProjetToolStripMenuItem1
        '
        Me.NouveauProjetToolStripMenuItem1.Name = "NouveauProjetToolStripMenuItem1"
        Me.NouveauProjetToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.NouveauProjetToolStripMenuItem1.Text = "Nouveau projet"
        '
        'OuvrirUnProjetToolStripMenuItem
        '
        Me.OuvrirUnProjetToolStripMenuItem.Name = "OuvrirUnProjetToolStripMenuItem"
        Me.OuvrirUnProjetToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.OuvrirUnProjetToolStripMenuItem.Text = "Ouvrir un projet"
        '
        'FermerToolStripMenuItem
        '
        Me.FermerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SauvegarderToolStripMenuItem, Me.SauvergarderSousToolStripMenuItem1})
        Me.FermerToolStripMenuItem.Name = "FermerToolStripMenuItem"
        Me.FermerToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.FermerToolStripMenuItem.Text = "Sauvegarder"
        '
        'SauvegarderToolStripMenuItem
        '
        Me.SauvegarderToolStripMenuItem.Name = "SauvegarderToolStripMenuItem"
        Me.SauvegarderToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SauvegarderToolStripMenuItem.Text = "Sauvegarder"
        '
        'SauvergarderSousToolStripMenuItem1
        '
        Me.SauvergarderSousToolStripMenuItem1.Name = "SauvergarderSousToolStripMenuItem1"
        Me.SauvergarderSousToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.SauvergarderSousToolStripMenuItem1.Text = "Sauvegarder sous..."
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ImprimerToolStripMenuItem.Text = "Imprimer"
        '
        'FermerToolStripMenuItem1
        '
        Me.FermerToolStripMenuItem1.Name = "FermerToolStripMenuItem1"
        Me.FermerToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.FermerToolStripMenuItem1.Text = "Quitter"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherLaideToolStripMenuItem, Me.AProposDe_ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AfficherLaideToolStripMenuItem
        '
        Me.AfficherLaideToolStripMenuItem.Name = "AfficherLaideToolStripMenuItem"
        Me.AfficherLaideToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AfficherLaideToolStripMenuItem.Text = "Afficher l'aide"
        '
        'AProposDe_ToolStripMenuItem
        '
        Me.AProposDe_ToolStripMenuItem.Name = "AProposDe_ToolStripMenuItem"
        Me.AProposDe_ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AProposDe_ToolStripMenuItem.Text = "A propos de EVREDEX"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Fichier CESCI|*.cesci"
        '
        'RechercheWeb_picto
        '
        Me.RechercheWeb_picto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RechercheWeb_picto.Image = CType(resources.GetObject("RechercheWeb_picto.Image"), System.Drawing.Image)
        Me.RechercheWeb_picto.Location = New System.Drawing.Point(330, 105)
        Me.RechercheWeb_picto.Name = "RechercheWeb_picto"
        Me.RechercheWeb_picto.Size = New System.Drawing.Size(25, 25)
        Me.RechercheWeb_picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.RechercheWeb_picto.TabIndex = 49
        Me.RechercheWeb_picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RechercheWeb_picto, "Utiliser Google Map pour déterminer les coordonnées géographiques.")
        '
        'Help_DonneesGeo_Picto
        '
        Me.Help_DonneesGeo_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_DonneesGeo_Picto.Image = CType(resources.GetObject("Help_DonneesGeo_Picto.Image"), System.Drawing.Image)
        Me.Help_DonneesGeo_Picto.Location = New System.Drawing.Point(337, 24)
        Me.Help_DonneesGeo_Picto.Name = "Help_DonneesGeo_Picto"
        Me.Help_DonneesGeo_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_DonneesGeo_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_DonneesGeo_Picto.TabIndex = 9
        Me.Help_DonneesGeo_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_DonneesGeo_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'TConsAppoint
        '
        Me.TConsAppoint.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TConsAppoint.Location = New System.Drawing.Point(198, 45)
        Me.TConsAppoint.Name = "TConsAppoint"
        Me.TConsAppoint.Size = New System.Drawing.Size(30, 23)
        Me.TConsAppoint.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.TConsAppoint, "Ceci est la température de consigne réglée pour l'appoint.")
        '
        'TconsECS
        '
        Me.TconsECS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TconsECS.Location = New System.Drawing.Point(198, 16)
        Me.TconsECS.Name = "TconsECS"
        Me.TconsECS.Size = New System.Drawing.Size(30, 23)
        Me.TconsECS.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TconsECS, "Ceci est la température de distribution de l'eau chaude sanitaire.")
        '
        'NbEtageBox
        '
        Me.NbEtageBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NbEtageBox.FormattingEnabled = True
        Me.NbEtageBox.Items.AddRange(New Object() {"1 étage", "2 étages", "3 étages", "4 étages", "5 étages"})
        Me.NbEtageBox.Location = New System.Drawing.Point(201, 21)
        Me.NbEtageBox.Name = "NbEtageBox"
        Me.NbEtageBox.Size = New System.Drawing.Size(80, 23)
        Me.NbEtageBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.NbEtageBox, "Le nombre d'étages du bâtiment va permettre de définir les longueurs de canalisati" & _
                "ons.")
        '
        'StationMeteo
        '
        Me.StationMeteo.FormattingEnabled = True
        Me.StationMeteo.Location = New System.Drawing.Point(124, 24)
        Me.StationMeteo.Name = "StationMeteo"
        Me.StationMeteo.Size = New System.Drawing.Size(200, 23)
        Me.StationMeteo.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.StationMeteo, "Choisir la station météorologique la plus proche du site concerné")
        '
        'NbLog_PalierBox
        '
        Me.NbLog_PalierBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NbLog_PalierBox.FormattingEnabled = True
        Me.NbLog_PalierBox.Items.AddRange(New Object() {"1 appartement par palier", "2 appartements par palier", "3 appartements par palier", "4 appartements par palier", "5 appartements par palier"})
        Me.NbLog_PalierBox.Location = New System.Drawing.Point(201, 52)
        Me.NbLog_PalierBox.Name = "NbLog_PalierBox"
        Me.NbLog_PalierBox.Size = New System.Drawing.Size(179, 23)
        Me.NbLog_PalierBox.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.NbLog_PalierBox, "Le nombre de logements par palier va permettre de définir les longueurs de canalis" & _
                "ations.")
        '
        'Ballon1Icon
        '
        Me.Ballon1Icon.Image = CType(resources.GetObject("Ballon1Icon.Image"), System.Drawing.Image)
        Me.Ballon1Icon.Location = New System.Drawing.Point(294, 110)
        Me.Ballon1Icon.Name = "Ballon1Icon"
        Me.Ballon1Icon.Size = New System.Drawing.Size(16, 16)
        Me.Ballon1Icon.TabIndex = 32
        Me.Ballon1Icon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Ballon1Icon, "Incompatibilité entre la nature de l'appoint et le type de ballon")
        '
        'Ballon2Icon
        '
        Me.Ballon2Icon.Image = CType(resources.GetObject("Ballon2Icon.Image"), System.Drawing.Image)
        Me.Ballon2Icon.Location = New System.Drawing.Point(294, 110)
        Me.Ballon2Icon.Name = "Ballon2Icon"
        Me.Ballon2Icon.Size = New System.Drawing.Size(16, 16)
        Me.Ballon2Icon.TabIndex = 33
        Me.Ballon2Icon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Ballon2Icon, "Incompatibilité entre la nature de l'appoint et le type de ballon")
        '
        'Ballon3Icon
        '
        Me.Ballon3Icon.Image = CType(resources.GetObject("Ballon3Icon.Image"), System.Drawing.Image)
        Me.Ballon3Icon.Location = New System.Drawing.Point(294, 109)
        Me.Ballon3Icon.Name = "Ballon3Icon"
        Me.Ballon3Icon.Size = New System.Drawing.Size(16, 16)
        Me.Ballon3Icon.TabIndex = 34
        Me.Ballon3Icon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Ballon3Icon, "Incompatibilité entre la nature de l'appoint et le type de ballon")
        '
        'Ballon4Icon
        '
        Me.Ballon4Icon.Image = CType(resources.GetObject("Ballon4Icon.Image"), System.Drawing.Image)
        Me.Ballon4Icon.Location = New System.Drawing.Point(294, 109)
        Me.Ballon4Icon.Name = "Ballon4Icon"
        Me.Ballon4Icon.Size = New System.Drawing.Size(16, 16)
        Me.Ballon4Icon.TabIndex = 35
        Me.Ballon4Icon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Ballon4Icon, "Incompatibilité entre la nature de l'appoint et le type de ballon")
        '
        'Help_Batiment_Picto
        '
        Me.Help_Batiment_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Batiment_Picto.Image = CType(resources.GetObject("Help_Batiment_Picto.Image"), System.Drawing.Image)
        Me.Help_Batiment_Picto.Location = New System.Drawing.Point(335, 19)
        Me.Help_Batiment_Picto.Name = "Help_Batiment_Picto"
        Me.Help_Batiment_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Batiment_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Batiment_Picto.TabIndex = 38
        Me.Help_Batiment_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Batiment_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_TempConsigne_Picto
        '
        Me.Help_TempConsigne_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_TempConsigne_Picto.Image = CType(resources.GetObject("Help_TempConsigne_Picto.Image"), System.Drawing.Image)
        Me.Help_TempConsigne_Picto.Location = New System.Drawing.Point(234, 29)
        Me.Help_TempConsigne_Picto.Name = "Help_TempConsigne_Picto"
        Me.Help_TempConsigne_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_TempConsigne_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_TempConsigne_Picto.TabIndex = 39
        Me.Help_TempConsigne_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_TempConsigne_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Appartement1_Picto
        '
        Me.Help_Appartement1_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Appartement1_Picto.Image = CType(resources.GetObject("Help_Appartement1_Picto.Image"), System.Drawing.Image)
        Me.Help_Appartement1_Picto.Location = New System.Drawing.Point(285, 20)
        Me.Help_Appartement1_Picto.Name = "Help_Appartement1_Picto"
        Me.Help_Appartement1_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Appartement1_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Appartement1_Picto.TabIndex = 40
        Me.Help_Appartement1_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Appartement1_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Appartement2_Picto
        '
        Me.Help_Appartement2_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Appartement2_Picto.Image = CType(resources.GetObject("Help_Appartement2_Picto.Image"), System.Drawing.Image)
        Me.Help_Appartement2_Picto.Location = New System.Drawing.Point(285, 18)
        Me.Help_Appartement2_Picto.Name = "Help_Appartement2_Picto"
        Me.Help_Appartement2_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Appartement2_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Appartement2_Picto.TabIndex = 41
        Me.Help_Appartement2_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Appartement2_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Appartement4_Picto
        '
        Me.Help_Appartement4_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Appartement4_Picto.Image = CType(resources.GetObject("Help_Appartement4_Picto.Image"), System.Drawing.Image)
        Me.Help_Appartement4_Picto.Location = New System.Drawing.Point(285, 18)
        Me.Help_Appartement4_Picto.Name = "Help_Appartement4_Picto"
        Me.Help_Appartement4_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Appartement4_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Appartement4_Picto.TabIndex = 42
        Me.Help_Appartement4_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Appartement4_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Appartement3_Picto
        '
        Me.Help_Appartement3_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Appartement3_Picto.Image = CType(resources.GetObject("Help_Appartement3_Picto.Image"), System.Drawing.Image)
        Me.Help_Appartement3_Picto.Location = New System.Drawing.Point(285, 18)
        Me.Help_Appartement3_Picto.Name = "Help_Appartement3_Picto"
        Me.Help_Appartement3_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Appartement3_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Appartement3_Picto.TabIndex = 43
        Me.Help_Appartement3_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Appartement3_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_CapteursSolaires_Picto
        '
        Me.Help_CapteursSolaires_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_CapteursSolaires_Picto.Image = CType(resources.GetObject("Help_CapteursSolaires_Picto.Image"), System.Drawing.Image)
        Me.Help_CapteursSolaires_Picto.Location = New System.Drawing.Point(525, 72)
        Me.Help_CapteursSolaires_Picto.Name = "Help_CapteursSolaires_Picto"
        Me.Help_CapteursSolaires_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_CapteursSolaires_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_CapteursSolaires_Picto.TabIndex = 40
        Me.Help_CapteursSolaires_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_CapteursSolaires_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Matlab_Picto
        '
        Me.Help_Matlab_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Matlab_Picto.Image = CType(resources.GetObject("Help_Matlab_Picto.Image"), System.Drawing.Image)
        Me.Help_Matlab_Picto.Location = New System.Drawing.Point(226, 42)
        Me.Help_Matlab_Picto.Name = "Help_Matlab_Picto"
        Me.Help_Matlab_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Matlab_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Matlab_Picto.TabIndex = 39
        Me.Help_Matlab_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Matlab_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Rapport_Picto
        '
        Me.Help_Rapport_Picto.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Rapport_Picto.Image = CType(resources.GetObject("Help_Rapport_Picto.Image"), System.Drawing.Image)
        Me.Help_Rapport_Picto.Location = New System.Drawing.Point(244, 42)
        Me.Help_Rapport_Picto.Name = "Help_Rapport_Picto"
        Me.Help_Rapport_Picto.Size = New System.Drawing.Size(25, 25)
        Me.Help_Rapport_Picto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Rapport_Picto.TabIndex = 40
        Me.Help_Rapport_Picto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Rapport_Picto, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Picto_Bilan
        '
        Me.Help_Picto_Bilan.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Picto_Bilan.Image = CType(resources.GetObject("Help_Picto_Bilan.Image"), System.Drawing.Image)
        Me.Help_Picto_Bilan.Location = New System.Drawing.Point(9, 30)
        Me.Help_Picto_Bilan.Name = "Help_Picto_Bilan"
        Me.Help_Picto_Bilan.Size = New System.Drawing.Size(25, 25)
        Me.Help_Picto_Bilan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Picto_Bilan.TabIndex = 57
        Me.Help_Picto_Bilan.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Picto_Bilan, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'Help_Picto_Environnement
        '
        Me.Help_Picto_Environnement.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help_Picto_Environnement.Image = CType(resources.GetObject("Help_Picto_Environnement.Image"), System.Drawing.Image)
        Me.Help_Picto_Environnement.Location = New System.Drawing.Point(9, 21)
        Me.Help_Picto_Environnement.Name = "Help_Picto_Environnement"
        Me.Help_Picto_Environnement.Size = New System.Drawing.Size(25, 25)
        Me.Help_Picto_Environnement.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Help_Picto_Environnement.TabIndex = 58
        Me.Help_Picto_Environnement.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help_Picto_Environnement, "Cliquer pour afficher l'aide sur les données géographiques.")
        '
        'TabPage_Resultats
        '
        Me.TabPage_Resultats.BackColor = System.Drawing.Color.White
        Me.TabPage_Resultats.Controls.Add(Me.GroupBox24)
        Me.TabPage_Resultats.Controls.Add(Me.GroupBox23)
        Me.TabPage_Resultats.Controls.Add(Me.TestMatlabTRNSYS)
        Me.TabPage_Resultats.Controls.Add(Me.TRNSYS_GroupBox)
        Me.TabPage_Resultats.Controls.Add(Me.Matlab_GroupBox)
        Me.TabPage_Resultats.Controls.Add(Me.TableauResultats)
        Me.TabPage_Resultats.Controls.Add(Me.GroupBox18)
        Me.TabPage_Resultats.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_Resultats.Name = "TabPage_Resultats"
        Me.TabPage_Resultats.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Resultats.Size = New System.Drawing.Size(1252, 667)
        Me.TabPage_Resultats.TabIndex = 3
        Me.TabPage_Resultats.Text = "Résultats"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Help_Picto_Environnement)
        Me.GroupBox24.Controls.Add(Me.LabelCO2evite)
        Me.GroupBox24.Controls.Add(Me.Label55)
        Me.GroupBox24.Controls.Add(Me.Label52)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 598)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(833, 59)
        Me.GroupBox24.TabIndex = 28
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Bilan environnemental"
        '
        'LabelCO2evite
        '
        Me.LabelCO2evite.AutoSize = True
        Me.LabelCO2evite.Location = New System.Drawing.Point(284, 27)
        Me.LabelCO2evite.Name = "LabelCO2evite"
        Me.LabelCO2evite.Size = New System.Drawing.Size(0, 14)
        Me.LabelCO2evite.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(515, 10)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(314, 42)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Les émissions de CO2 évitées sont calculées à partir de l'Energie Solaire Utile, d" & _
            "u rendement du générateur d'appoint, et du contenu CO2 relatif à l'arrêté du 8 fé" & _
            "vrier 2012 relatif au DPE."
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(53, 27)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(201, 14)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Emission de CO2 évité (kg CO2/an) : "
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox23.Controls.Add(Me.Help_Rapport_Picto)
        Me.GroupBox23.Controls.Add(Me.ExportResultat)
        Me.GroupBox23.Controls.Add(Me.AffichageRapport)
        Me.GroupBox23.Controls.Add(Me.AffichageRapport2)
        Me.GroupBox23.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupBox23.Location = New System.Drawing.Point(466, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(275, 104)
        Me.GroupBox23.TabIndex = 27
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Rapports"
        '
        'ExportResultat
        '
        Me.ExportResultat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExportResultat.Location = New System.Drawing.Point(6, 74)
        Me.ExportResultat.Name = "ExportResultat"
        Me.ExportResultat.Size = New System.Drawing.Size(223, 23)
        Me.ExportResultat.TabIndex = 20
        Me.ExportResultat.Text = "Export Résultat en XML"
        Me.ExportResultat.UseVisualStyleBackColor = True
        '
        'AffichageRapport
        '
        Me.AffichageRapport.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AffichageRapport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AffichageRapport.Location = New System.Drawing.Point(6, 16)
        Me.AffichageRapport.Name = "AffichageRapport"
        Me.AffichageRapport.Size = New System.Drawing.Size(223, 25)
        Me.AffichageRapport.TabIndex = 19
        Me.AffichageRapport.Text = "Rapport"
        Me.AffichageRapport.UseVisualStyleBackColor = False
        '
        'AffichageRapport2
        '
        Me.AffichageRapport2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AffichageRapport2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AffichageRapport2.Location = New System.Drawing.Point(6, 45)
        Me.AffichageRapport2.Name = "AffichageRapport2"
        Me.AffichageRapport2.Size = New System.Drawing.Size(223, 23)
        Me.AffichageRapport2.TabIndex = 26
        Me.AffichageRapport2.Text = "Rapport Complémentaire"
        Me.AffichageRapport2.UseVisualStyleBackColor = False
        '
        'TestMatlabTRNSYS
        '
        Me.TestMatlabTRNSYS.Location = New System.Drawing.Point(777, 22)
        Me.TestMatlabTRNSYS.Name = "TestMatlabTRNSYS"
        Me.TestMatlabTRNSYS.Size = New System.Drawing.Size(62, 75)
        Me.TestMatlabTRNSYS.TabIndex = 25
        Me.TestMatlabTRNSYS.Text = "Test Matlab+TRNSYS"
        Me.TestMatlabTRNSYS.UseVisualStyleBackColor = True
        '
        'TRNSYS_GroupBox
        '
        Me.TRNSYS_GroupBox.Controls.Add(Me.CalculTRNSYS)
        Me.TRNSYS_GroupBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.TRNSYS_GroupBox.Location = New System.Drawing.Point(6, 6)
        Me.TRNSYS_GroupBox.Name = "TRNSYS_GroupBox"
        Me.TRNSYS_GroupBox.Size = New System.Drawing.Size(146, 104)
        Me.TRNSYS_GroupBox.TabIndex = 24
        Me.TRNSYS_GroupBox.TabStop = False
        Me.TRNSYS_GroupBox.Text = "TRNSYS"
        '
        'CalculTRNSYS
        '
        Me.CalculTRNSYS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CalculTRNSYS.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculTRNSYS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CalculTRNSYS.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CalculTRNSYS.Location = New System.Drawing.Point(9, 29)
        Me.CalculTRNSYS.Margin = New System.Windows.Forms.Padding(0)
        Me.CalculTRNSYS.Name = "CalculTRNSYS"
        Me.CalculTRNSYS.Size = New System.Drawing.Size(125, 50)
        Me.CalculTRNSYS.TabIndex = 14
        Me.CalculTRNSYS.Text = "Lancement du Calcul"
        Me.CalculTRNSYS.UseVisualStyleBackColor = False
        '
        'Matlab_GroupBox
        '
        Me.Matlab_GroupBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Matlab_GroupBox.Controls.Add(Me.Help_Matlab_Picto)
        Me.Matlab_GroupBox.Controls.Add(Me.ChargementNoyauCalcul)
        Me.Matlab_GroupBox.Controls.Add(Me.ProgressBar1)
        Me.Matlab_GroupBox.Controls.Add(Me.Matlab_Generation)
        Me.Matlab_GroupBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.Matlab_GroupBox.Location = New System.Drawing.Point(185, 6)
        Me.Matlab_GroupBox.Name = "Matlab_GroupBox"
        Me.Matlab_GroupBox.Size = New System.Drawing.Size(266, 104)
        Me.Matlab_GroupBox.TabIndex = 23
        Me.Matlab_GroupBox.TabStop = False
        Me.Matlab_GroupBox.Text = "Matlab"
        '
        'ChargementNoyauCalcul
        '
        Me.ChargementNoyauCalcul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChargementNoyauCalcul.Location = New System.Drawing.Point(19, 54)
        Me.ChargementNoyauCalcul.Name = "ChargementNoyauCalcul"
        Me.ChargementNoyauCalcul.Size = New System.Drawing.Size(180, 13)
        Me.ChargementNoyauCalcul.TabIndex = 29
        Me.ChargementNoyauCalcul.Text = "Chargement du noyau de calcul"
        Me.ChargementNoyauCalcul.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.No
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 78)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(186, 13)
        Me.ProgressBar1.TabIndex = 28
        Me.ProgressBar1.Visible = False
        '
        'Matlab_Generation
        '
        Me.Matlab_Generation.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Matlab_Generation.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Matlab_Generation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Matlab_Generation.Location = New System.Drawing.Point(15, 20)
        Me.Matlab_Generation.Name = "Matlab_Generation"
        Me.Matlab_Generation.Size = New System.Drawing.Size(186, 25)
        Me.Matlab_Generation.TabIndex = 22
        Me.Matlab_Generation.Text = "Lancement du Calcul"
        Me.Matlab_Generation.UseVisualStyleBackColor = False
        '
        'TableauResultats
        '
        Me.TableauResultats.Controls.Add(Me.Help_Picto_Bilan)
        Me.TableauResultats.Controls.Add(Me.Label33)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsAnnuels)
        Me.TableauResultats.Controls.Add(Me.Label15)
        Me.TableauResultats.Controls.Add(Me.DataGridResultatsMensuels)
        Me.TableauResultats.Controls.Add(Me.Label91)
        Me.TableauResultats.Controls.Add(Me.Label92)
        Me.TableauResultats.Controls.Add(Me.Label94)
        Me.TableauResultats.Controls.Add(Me.Label96)
        Me.TableauResultats.Controls.Add(Me.Label76)
        Me.TableauResultats.Controls.Add(Me.Label78)
        Me.TableauResultats.Controls.Add(Me.Label80)
        Me.TableauResultats.Controls.Add(Me.Label82)
        Me.TableauResultats.Controls.Add(Me.Label71)
        Me.TableauResultats.Controls.Add(Me.Label72)
        Me.TableauResultats.Controls.Add(Me.Label73)
        Me.TableauResultats.Controls.Add(Me.Label74)

        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()

    End Sub
End Class
