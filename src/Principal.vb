' Declares, as one part of the partial Principal form class, the Windows Forms controls of the
' main window and the fields that the form's procedures share. The DesignerGenerated attribute
' marks the class as a form whose controls are set up by designer code. Each WithEvents control
' field lets procedures with Handles clauses in other parts of the class respond to that control's
' events. The other fields keep state between event handlers: file and folder paths, counts,
' change flags, the current page, and three Single values under the weather-file heading. The
' System.IO import applies only to this file, so file types can be named here without
' qualification.
Imports System.IO              'Sert à la manipulation des fichiers
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this container can be disposed as a group together with the form; the
    ''' field is Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents makes Visual Basic connect every Handles-clause handler whenever the field is
    ''' assigned, and disconnect the handlers of the object it held before, so assigning Nothing
    ''' silences those handlers.
    ''' </summary>
    Friend WithEvents DataGridResultatsAnnuels As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButtonAvisTechnique As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents TextDateAvisTech As System.Windows.Forms.TextBox
    Friend WithEvents TextAvisTechnique As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TestMatlabTRNSYS As System.Windows.Forms.Button
    ''' <summary>
    ''' An ErrorProvider shows an icon and tooltip beside a control once SetError gives that control
    ''' a message.
    ''' </summary>
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ComboEnergieAppoint As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents AffichageRapport2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_DonneesClimatiques_Fichier As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_DonneesClimatiques_Biblio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_DonneesClimatiques_Fichier As System.Windows.Forms.GroupBox
    Friend WithEvents Label_NomFichierClimatique As System.Windows.Forms.Label
    Friend WithEvents Button_SelectionnerFichierClimatique As System.Windows.Forms.Button
    ''' <summary>
    ''' ShowDialog returns a DialogResult, the same type as the Result field below. The dialog's
    ''' FileName holds a chosen path only after an OK result.
    ''' </summary>
    Friend WithEvents OpenFileDialog_FichierClimatique As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelFichierMeteo_Irrad As System.Windows.Forms.Label
    Friend WithEvents LabelFichierMeteo_TempExt As System.Windows.Forms.Label
    Friend WithEvents LabelFichierMeteo_Lat As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Energie_Eco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCO2evite As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ExportResultat As System.Windows.Forms.Button
    Friend WithEvents ChargementNoyauCalcul As System.Windows.Forms.Label
    Friend WithEvents NbLog_PalierBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Ballon1Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Ballon4Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Ballon2Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Ballon3Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Help_CapteursSolaires_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Batiment_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_TempConsigne_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Appartement4_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Appartement2_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Appartement3_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Appartement1_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Picto_Environnement As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Rapport_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Matlab_Picto As System.Windows.Forms.PictureBox
    Friend WithEvents Help_Picto_Bilan As System.Windows.Forms.PictureBox
    Friend WithEvents Conso4_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Conso2_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Conso3_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Conso1_Icon As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like the DataGridViewTextBoxColumn fields above, these are column objects. Keeping them as
    ''' fields lets code reach a column directly instead of indexing the grid's Columns collection
    ''' by position.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn

    'Déclaration des variables - Gestion des fichiers
    Dim FileName As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to Principal. The Public fields below can be
    ''' read and written by any code that holds a reference to the form.
    ''' </summary>
    Dim FileName_Input As String
    Dim FileName_Output As String
    Public FileNameProject As String
    Public FileNameMeteo As String
    Public Directory_Data As String
    Public Directory_Etudes As String
    Public Directory_Calcul As String
    Public Directory_Images As String

    'Déclaration des variables - General
    Dim MessageMeteo As String
    ''' <summary>
    ''' Integer fields start at 0 and String fields at Nothing until a procedure assigns them, so
    ''' code that reads a count before it is set gets zero and raises no error.
    ''' </summary>
    Dim NbLigneMeteo As Integer
    Dim NbColonneMeteo As Integer
    Dim NbreStation As Integer
    Dim NbreDataStation As Integer
    Dim NbreCapteur As Integer
    Dim NbreDataCapteur As Integer
    Dim NbreBallon As Integer
    Dim NbreDataBallon As Integer
    Dim NbreResultats As Integer
    Dim NbreDataResultats As Integer
    Dim Message As String
    ''' <summary>
    ''' These Boolean flags start False, so each one reports no change until code sets it. A flag
    ''' that is not reset after being acted on stays True for later checks.
    ''' </summary>
    Dim ChangeEtude As Boolean
    Dim UpDate_Onglet_Info As Boolean
    Dim ChangeBallon As Boolean
    Dim ChangeCapteur As Boolean 'permet de savoir si un changement de capteur a été fait
    ''' <summary>
    ''' Index of the collector and of the tank shown in Gestion Matériels: the one that their save
    ''' buttons write, even once the combo has moved to another choice.
    ''' </summary>
    Dim CapteurAffiche, BallonAffiche As Integer
    ''' <summary>
    ''' This single DialogResult slot is shared, so each dialog whose answer is stored here
    ''' overwrites the previous answer. It must be read before the next dialog is shown.
    ''' </summary>
    Dim Result As DialogResult
    Dim Page As Integer 'Suivre la valeur de la page lors d'un changement de page, cela permettant de faire des mises à jour avec les bibliothèques par exemple
    Dim ErreurSaisie As String
    ''' <summary>
    ''' This Public String is Nothing until assigned, and other forms or modules can set it through
    ''' the form instance.
    ''' </summary>
    Public NoyauCalcul As String
    'Déclaration des variables - Fichier Meteo
    Dim FichierMeteo_Nom As String
    ''' <summary>
    ''' Single keeps about seven significant digits, so these three values are stored with less
    ''' precision than a Double would give.
    ''' </summary>
    Dim FichierMeteo_Latitude As Single
    Dim FichierMeteo_TempExtMoy As Single
    Dim FichierMeteo_IrradGlobTot As Single
    'Déclaration des variables - Resultats

End Class
