Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the StationMeteo combo from the station list in France.xml under Directory_Data.
    ''' Directory_Data must end with a path separator, because the file name is appended to it
    ''' directly.
    ''' </summary>
    Private Sub Charge_Station_Meteo()

        ' Cleared first so that calling this again does not append a second copy of every station.
        Me.StationMeteo.Items.Clear()

        '---------------------------------------------------------------------------------------
        '   Chargement données climatique pour la ville choisie par défaut
        '------------------------------------------------------------------------------------- 
        FileName = Directory_Data & "France.xml"
        ' A missing file is the only case checked here. A file that exists but cannot be read or
        ' parsed raises an exception instead of showing the message.
        If (System.IO.File.Exists(FileName)) Then
            ' Opens the file containing the data that you want to deserialize.
            Dim fs As New StreamReader(FileName)
            ' Creates an instance of the XmlSerializer class;
            ' specifies the type of object to be deserialized.
            Dim x As New XmlSerializer(GetType(Global.System.Collections.Generic.List(Of Meteo)))

            ' Calls the Deserialize method and casts to the object type.
            Try
                ' Meteos is replaced as a whole only when deserialization succeeds. On malformed
                ' XML the exception propagates, Meteos keeps its previous value, and the combo
                ' stays empty because it was already cleared.
                Meteos = CType(x.Deserialize(fs), List(Of Meteo))
            Finally
                ' Closing in Finally releases the file handle even when Deserialize throws, so the
                ' data file is not left locked.
                fs.Close()
            End Try
            ' Items are added in Meteos order right after the Clear, so item i of StationMeteo
            ' corresponds to Meteos(i); keep that order if this loop changes. An empty list leaves
            ' the combo empty, and duplicate station names appear as separate items.
            For i As Integer = 0 To Meteos.Count - 1
                Me.StationMeteo.Items.Add(Meteos(i).Station)
            Next
        Else
            ' End stops the process at once, without the usual form closing events or disposal, so
            ' nothing after this message runs.
            MessageBox.Show("Le fichier de données météo " & FileName & " n'a pas été trouvé.", "Erreur d'exécution : Arrêt de l'application")
            End
        End If

    End Sub

End Class
