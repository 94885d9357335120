' Main form's partial class holding the shared project, result and progress objects, lists of
' sensors, tanks, weather and backup items, and string tables; it also builds and disposes the
' form.
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    'Requise par le concepteur Windows Form

    Public Project As New Project
    Public Resultat As New Resultat
    Public ProjectResultat As New ProjectResultat
    Public Avancement As New Avancement
    Public Capteurs As New List(Of Capteur)
    Public Ballons As New List(Of Ballon)
    Public Meteos As New List(Of Meteo)
    Public Appoints As New List(Of Appoint)

    ''' <summary>
    ''' VB bounds are inclusive upper indices, so this is 101 rows by 13 columns.
    ''' </summary>
    Private Resultats(100, 12) As String
    Private TableauMeteo(8770, 12) As String
    Private EnteteResultats(12) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
