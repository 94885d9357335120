' Reads and writes tabular data held in caller-supplied string arrays: a header array plus a
' two-dimensional table addressed as (row, column). Two text readers split lines on delimiters
' into these arrays, and the weather reader also checks its columns and returns a city, a latitude
' and two aggregates. A binary pair saves and reloads the same arrays column by column.
' NbreColonne is passed around as the index of the last column, not a count, so every loop over
' columns runs 0 To NbreColonne, and no routine resizes the arrays, so callers must size them
' beforehand. A search-and-replace over a text file, a control-to-image capture and two numeric
' input validators complete the module.
Imports System
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.Text
Imports System.Drawing.Imaging


Public Module Utilitaires

    ''' <summary>
    ''' After skipping LigneAEviter lines, the next line read always goes to Entete and each later
    ''' line to Tableau row NbreLigneLue - 1. The arrays are filled in place, so they need one more
    ''' column than the widest line's delimiter count and one more row than the data lines, because
    ''' the end-of-file pass writes an empty string into column 0 of the row after the last. On a
    ''' missing file only message is set and both counts stay 0; an exception while filling leaves
    ''' message untouched and propagates after the reader is disposed.
    ''' </summary>
    Public Sub LectureFichierTexte(ByVal FileName As String, ByRef Tableau(,) As String, ByRef Entete() As String, ByRef NbreLigne As Integer, ByRef NbreColonne As Integer, ByRef message As String, ByRef LigneAEviter As Integer)

        ' Lecture d'un fichier texte 
        '
        ' LigneAEviter = 0 => il n'y a pas d'entete 
        '              = N  => il y a N lignes a eviter 
        '
        ' NbreColonne et NbreLigne renvoient les dimensions effectives du tableau 

        Dim NbreLigneLue As Integer

        NbreLigne = 0
        NbreColonne = 0

        If System.IO.File.Exists(FileName) = False Then
            message = FileName & " does not exist."
            Exit Sub
        End If

        Dim SR As StreamReader
        SR = New StreamReader(FileName, Encoding.Default)

        Dim i, j As Integer
        Dim CarL As Char
        Dim ContenuChamp As String

        Dim ContenuEnregist As String
        Dim LongueurLigne As Integer

        Try

            ' Skipped lines are discarded; once the file runs out, ReadLine just returns Nothing.
            If LigneAEviter > 0 Then
                For i = 1 To LigneAEviter
                    ContenuEnregist = SR.ReadLine
                Next i
            End If

            Do
                ContenuEnregist = SR.ReadLine()
                ' Len returns 0 for Nothing, so the pass that reaches end of file still runs once
                ' and stores an empty field before the Until test ends the loop.
                LongueurLigne = Len(ContenuEnregist)
                j = 0
                ContenuChamp = ""

                For i = 0 To LongueurLigne - 1
                    CarL = ContenuEnregist.Chars(i)

                    Select Case CarL
                        ' Comma, semicolon and tab all end a field and no quoting is recognised,
                        ' so "a;b,c" gives the fields a, b and c in columns 0 to 2.
                        Case ","c, ";"c, ControlChars.Tab

                            If NbreLigneLue = 0 Then
                                Entete(j) = ContenuChamp
                            Else
                                Tableau(NbreLigneLue - 1, j) = ContenuChamp
                            End If

                            j = j + 1
                            ContenuChamp = ""

                        Case Else
                            ContenuChamp = ContenuChamp & CarL
                    End Select

                Next i

                ' The last field of a line has no trailing delimiter, so it is stored here after
                ' the character loop.
                If NbreLigneLue = 0 Then
                    Entete(j) = ContenuChamp
                Else
                    Tableau(NbreLigneLue - 1, j) = ContenuChamp
                End If

                NbreLigneLue = NbreLigneLue + 1
                ' j is the number of delimiters on the line, which is its last column index: for
                ' "x;y;z" it is 2, and NbreColonne keeps the largest value over all lines.
                If NbreColonne < j Then NbreColonne = j

            Loop Until ContenuEnregist Is Nothing

            ' The two passes removed are the header and the end-of-file pass: a header plus 3 data
            ' lines gives 5 passes and NbreLigne 3, and a file with nothing left after the skipped
            ' lines gives -1.
            NbreLigne = NbreLigneLue - 2
            message = "OK"

        Finally
            If SR IsNot Nothing Then
                SR.Dispose()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Fills Entete and Tableau like LectureFichierTexte but with tab as the only delimiter and no
    ''' lines skipped. message starts as "OK" and each failed check overwrites it, so parsing never
    ''' stops early and only the last problem found is reported.
    ''' </summary>
    Public Sub LectureFichierMeteo(ByVal FileName As String, ByRef NomVille As String, ByRef Latitude As Single, ByRef TempExtMoy As Single, ByRef IrradGlobTot As Single, ByRef Tableau(,) As String, ByRef Entete() As String, ByRef NbreLigne As Integer, ByRef NbreColonne As Integer, ByRef message As String)


        Dim CarL As Char

        ' Numbers are parsed with '.' as decimal separator whatever the machine's regional
        ' settings.
        Dim cultEng As Globalization.CultureInfo = CType(Globalization.CultureInfo.InvariantCulture.Clone, Globalization.CultureInfo)
        cultEng.NumberFormat.NumberDecimalSeparator = "."

        Dim i As Integer
        NbreLigne = 0
        NbreColonne = 0
        TempExtMoy = 0
        IrradGlobTot = 0


        message = "OK"

        If System.IO.File.Exists(FileName) = False Then
            message = "ErreurFichier"
            Exit Sub
        End If

        Dim ContenuChamp As String

        Dim NumDeLigne, NumDeJour, IrrGHS, IrrDHS, TempExt, HumRel, TempEau As Single
        Dim j As Integer
        Dim ContenuEnreg As String
        Dim LongueurLigne, LigneATraiter As Integer


        Dim SR As StreamReader
        SR = New StreamReader(FileName, Encoding.Default)
        Try

            Do
                ContenuEnreg = SR.ReadLine()
                LongueurLigne = Len(ContenuEnreg)
                j = 0
                ContenuChamp = ""

                For i = 0 To LongueurLigne - 1
                    CarL = ContenuEnreg.Chars(i)

                    Select Case CarL
                        Case ControlChars.Tab

                            If LigneATraiter = 0 Then
                                Entete(j) = ContenuChamp
                            Else
                                Tableau(LigneATraiter - 1, j) = ContenuChamp
                            End If

                            j = j + 1
                            ContenuChamp = ""


                        Case Else
                            ContenuChamp = ContenuChamp & CarL
                    End Select

                Next i

                If LigneATraiter = 0 Then
                    Entete(j) = ContenuChamp
                Else
                    Tableau(LigneATraiter - 1, j) = ContenuChamp
                End If

                LigneATraiter = LigneATraiter + 1
                If NbreColonne < j Then NbreColonne = j

                ' ON LIT LA PREMIERE LIGNE 
                If LigneATraiter = 1 Then
                    ' Fields of the first line land in Entete, so field 0 is taken as the city
                    ' name and field 1 as the latitude; a latitude of exactly 0 becomes 0.001, and
                    ' one outside -90 to 90 or not parseable sets ErreurLatitude.
                    NomVille = Entete(0)
                    Try
                        Latitude = Convert.ToSingle(Entete(1), cultEng)
                        If Latitude = 0 Then Latitude = 0.001
                        If Latitude < -90 Then
                            message = "ErreurLatitude"
                        End If
                        If Latitude > 90 Then
                            message = "ErreurLatitude"
                        End If

                    Catch ex As Exception
                        message = "ErreurLatitude"
                    End Try
                End If

                ' After the increment the line just stored sits at Tableau row LigneATraiter - 2,
                ' so this range checks rows 0 to 8760, the first 8761 data lines; later lines are
                ' stored and counted but neither checked nor summed. With fewer lines the
                ' end-of-file pass falls inside the range and checks a row whose column 0 was just
                ' set to an empty string.
                If LigneATraiter > 1 And LigneATraiter < 8763 Then

                    ' ON LIT LA COLONNNE NUMERO DE LA LIGNE 
                    Try
                        ' Column 0 must equal the row index, so the first data line must start
                        ' with 0, the next with 1, and so on.
                        NumDeLigne = Convert.ToSingle(Tableau(LigneATraiter - 2, 0), cultEng)
                        If NumDeLigne <> (LigneATraiter - 2) Then
                            message = "ErreurSurColonneHeure"
                        End If
                    Catch ex As Exception
                        message = "ErreurSurColonneHeure"
                    End Try

                    ' ON LIT LA COLONNNE N° 1 : JOUR
                    Try
                        NumDeJour = Convert.ToSingle(Tableau(LigneATraiter - 2, 1), cultEng)
                        If NumDeJour < 0 Then
                            message = "ErreurSurColonneJour"
                        End If
                        If NumDeJour > 365 Then
                            message = "ErreurSurColonneJour"
                        End If

                    Catch ex As Exception
                        message = "ErreurSurColonneJour"
                    End Try

                    ' ON LIT LA COLONNNE N° 2 : IRRADIANCE GLOBALE HORIZONTALE
                    Try
                        ' The value is added to the total even when it is out of range; only a
                        ' failed parse leaves it out.
                        IrrGHS = Convert.ToSingle(Tableau(LigneATraiter - 2, 2), cultEng)
                        If IrrGHS < 0 Then
                            message = "ErreurSurColonneIrradGlob"
                        End If
                        If IrrGHS > 1200 Then
                            message = "ErreurSurColonneIrradGlob"
                        End If

                        'On fait la somme des irradiances globales horizontales pour vérifier le fichier
                        IrradGlobTot = IrradGlobTot + IrrGHS

                    Catch ex As Exception
                        message = "ErreurSurColonneIrradGlob"
                    End Try

                    ' ON LIT LA COLONNNE N° 3 : IRRADIANCE DIFFUSE HORIZONTALE
                    Try
                        IrrDHS = Convert.ToSingle(Tableau(LigneATraiter - 2, 3), cultEng)
                        If IrrDHS < 0 Then
                            message = "ErreurSurColonneIrradDiffus"
                        End If
                        If IrrDHS > 1200 Then
                            message = "ErreurSurColonneIrradDiffus"
                        End If

                    Catch ex As Exception
                        message = "ErreurSurColonneIrradDiffus"
                    End Try

                    ' ON LIT LA COLONNNE N° 4 : TEMPERATURE DE L'AIR EXTERIEUR
                    Try
                        ' As with irradiance, an out-of-range temperature still enters the sum
                        ' used for the mean.
                        TempExt = Convert.ToSingle(Tableau(LigneATraiter - 2, 4), cultEng)
                        If TempExt < -15 Then
                            message = "ErreurSurColonneTempExt"
                        End If
                        If TempExt > 35 Then
                            message = "ErreurSurColonneTempExt"
                        End If

                        'Calcul de la temp moy extérieur
                        TempExtMoy = TempExtMoy + TempExt


                    Catch ex As Exception
                        message = "ErreurSurColonneTempExt"
                    End Try

                    ' ON LIT LA COLONNNE N° 5 : HUMIDITE RELATIVE
                    Try
                        HumRel = Convert.ToSingle(Tableau(LigneATraiter - 2, 5), cultEng)
                        If HumRel < 0 Then
                            message = "ErreurSurColonneHumRelat"
                        End If
                        If HumRel > 100 Then
                            message = "ErreurSurColonneHumRelat"
                        End If

                    Catch ex As Exception
                        message = "ErreurSurColonneHumRelat"
                    End Try

                    ' ON LIT LA COLONNNE N° 6 : TEMPERATURE DE L'EAU FROIDE
                    Try
                        TempEau = Convert.ToSingle(Tableau(LigneATraiter - 2, 6), cultEng)
                        If TempEau < 0 Then
                            message = "ErreurSurColonneTempEauFroide"
                        End If
                        If TempEau > 30 Then
                            message = "ErreurSurColonneTempEauFroide"
                        End If

                    Catch ex As Exception
                        message = "ErreurSurColonneTempEauFroide"
                    End Try


                End If

            Loop Until ContenuEnreg Is Nothing

            ' The header and the end-of-file pass are not counted. IrradGlobTot is then divided by
            ' 1000 (8761 rows of 100 give 876100, returned as 876.1), and TempExtMoy by NbreLigne,
            ' which counts every data line although only the first 8761 were summed.
            NbreLigne = LigneATraiter - 2

            'On vérifie s'il y a bien 8760 heures
            If NbreLigne < 8761 Then
                ' This is the last check, so too few lines replaces any message set earlier.
                message = "NombreLigneInsuffisant"
            End If

            'On calcule la radiation solaire en /m²
            IrradGlobTot = IrradGlobTot / 1000

            'On calcule la température mayenne extérieur
            If NbreLigne > 0 Then TempExtMoy = TempExtMoy / NbreLigne
        Finally
            If SR IsNot Nothing Then
                SR.Dispose()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Writes each input line to the output file with every occurrence of Chercher replaced by
    ''' Remplacer.
    ''' </summary>
    Public Sub ChercherRemplacerFichierTexte(ByVal FileName_Input As String, ByVal FileName_Output As String, ByVal Chercher As String, ByVal Remplacer As String, ByRef message As String)

        '' CHERCH-REMPLACE UN MOT DANS UN FICHIER TEXTE ET 
        ' LE SAUVE DANS UN AUTRE FICHIER TEXTE 

        Dim LigneAvant, LigneNV As String
        Dim NbreLigneRemplace, NbreLigneLue As Integer
        NbreLigneLue = 0 : NbreLigneRemplace = 0

        If System.IO.File.Exists(FileName_Input) = False Then
            message = FileName_Input & " does not exist."
            Exit Sub
        End If

        ' OUVERTURE D'UN FICHIER EN LECTURE PUIS ÉCRITURE
        ' EN ÉCRASANT LE FICHIER 

        Dim SR As StreamReader
        Dim SW As StreamWriter
        SR = New StreamReader(FileName_Input, Encoding.Default)
        Try
            ' Overwrites any existing output; opening it inside the outer Try means the reader is
            ' disposed even if opening fails.
            SW = New StreamWriter(FileName_Output, False, Encoding.Default)
            Try


                ' BOUCLE DE LECTURE ET D'ÉCRITURE DU FICHIER 
                Do
                    LigneAvant = SR.ReadLine
                    ' Start 1 and count -1 replace every occurrence from the first character, and
                    ' CompareMethod.Text ignores case, so "abc" also matches "ABC".
                    LigneNV = Replace(LigneAvant, Chercher, Remplacer, 1, -1, CompareMethod.Text)
                    ' Counts changed lines, not occurrences: a line with three matches adds 1.
                    If LigneAvant <> LigneNV Then NbreLigneRemplace = NbreLigneRemplace + 1
                    ' Visual Basic treats Nothing and "" as equal here, so both the end-of-file
                    ' pass and every blank line are left out of the output and of the line count.
                    ' Str pads positive numbers with a space, giving a message such as " 2
                    ' changements dans  10 lignes lues".
                    If LigneAvant <> vbNullString Then
                        SW.WriteLine(LigneNV)
                        NbreLigneLue = NbreLigneLue + 1
                    End If

                Loop Until LigneAvant Is Nothing

                ' FERMETURE DES FICHIERS ET LIBÉRATION DES RESSOURCES
                ' UTILISÉES 
                message = Str(NbreLigneRemplace) & " changements dans " & Str(NbreLigneLue) & " lignes lues"

            Finally
                If SW IsNot Nothing Then
                    SW.Dispose()
                End If
            End Try
        Finally
            If SR IsNot Nothing Then
                SR.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Layout: NbreLigne and NbreColonne as 32-bit integers, then for each column 0 to NbreColonne
    ''' its header followed by its NbreLigne cells, each string length-prefixed. With NbreLigne 2
    ''' and NbreColonne 1 the order is 2, 1, Entete(0), Tableau(0,0), Tableau(1,0), Entete(1),
    ''' Tableau(0,1), Tableau(1,1). message is never set.
    ''' </summary>
    Public Sub SauveFichierBinaire(ByVal FileName As String, ByRef Tableau(,) As String, ByRef Entete() As String, ByRef NbreLigne As Integer, ByRef NbreColonne As Integer, ByRef message As String)

        Dim Ecrire As BinaryWriter
        Dim lig, col As Integer

        Ecrire = New BinaryWriter(System.IO.File.Open(FileName, FileMode.Create))

        ' Données du tableau A2 
        Try
            Ecrire.Write(NbreLigne)
            Ecrire.Write(NbreColonne)

            ' BinaryWriter rejects a Nothing string, so every header and cell in range must hold a
            ' string.
            For col = 0 To NbreColonne
                Ecrire.Write(Entete(col))

                For lig = 0 To NbreLigne - 1
                    Ecrire.Write(Tableau(lig, col))
                Next lig
            Next col
        Finally
            Ecrire.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Reads back in exactly the column-major order SauveFichierBinaire writes. A missing file
    ''' throws from File.Open before any Try is entered.
    ''' </summary>
    Public Sub LectureFichierBinaire(ByVal FileName As String, ByRef Tableau(,) As String, ByRef Entete() As String, ByRef NbreLigne As Integer, ByRef NbreColonne As Integer, ByRef message As String)

        Dim Lire As BinaryReader
        Dim lig, col As Integer

        Lire = New BinaryReader(System.IO.File.Open(FileName, FileMode.Open))

        ' Données du tableau  A2 
        Try
            Try
                Lire.BaseStream.Seek(0, SeekOrigin.Begin)
                NbreLigne = Lire.ReadInt32()
                NbreColonne = Lire.ReadInt32()

                ' The arrays are not resized, so they must already fit the counts just read.
                For col = 0 To NbreColonne
                    Entete(col) = Lire.ReadString()

                    For lig = 0 To NbreLigne - 1
                        Tableau(lig, col) = Lire.ReadString()
                    Next lig
                Next col

                message = "OK"

            Catch ex As EndOfStreamException
                ' A truncated file ends here with the counts already set and the arrays partly
                ' filled; other exceptions, such as an index outside the caller's arrays,
                ' propagate after the reader is closed.
                message = "Fichier non conforme"
            End Try
        Finally
            Lire.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Renders the control's current appearance at its full size and saves it under fileName with
    ''' the WMF image format.
    ''' </summary>
    Public Sub CaptureImage(ByVal ctrl As Control, ByVal fileName As String)
        Dim myBitmap As Bitmap = New Bitmap(ctrl.Width, ctrl.Height)

        ctrl.DrawToBitmap(myBitmap, New Rectangle _
           (0, 0, ctrl.Width, ctrl.Height))
        myBitmap.Save(fileName, ImageFormat.Wmf)
        myBitmap.Dispose()
    End Sub

    ''' <summary>
    ''' Valeur doit être comprise entre MinValue et MaxValue 
    ''' </summary>
    Public Function ValidationSaisie(ByVal Texte As String, ByRef errorMessage As String, ByVal MinValue As Single, ByVal MaxValue As Single) As Boolean

        ' Assurer que Texte n'est pas nul 
        If Texte.Length = 0 Then
            ' A Nothing Texte throws on Length instead of returning False.
            errorMessage = "Une valeur est requise."
            Return False
        End If

        ' Assurer que le texte est un nombre 
        Dim Value As Single
        Try
            ' No format provider is given, so parsing follows the current culture: under a French
            ' culture "12,5" reads as 12.5.
            Value = Convert.ToSingle(Texte)
        Catch ex As Exception
            Value = 0
            errorMessage = "La valeur saisie n'est pas une valeur numérique correcte."
            Return False
        End Try

        ' Assurer que le nombre est dans la plage requise 
        If Value < MinValue Then
            ' Both bounds are inclusive: with MinValue 0 and MaxValue 100, "0" and "100" pass,
            ' while "150" fails with the message naming 100.
            errorMessage = "La valeur saisie doit être supérieure à " & Convert.ToString(MinValue) & "."
            Return False
        End If

        If Value > MaxValue Then
            errorMessage = "La valeur saisie doit être inférieure à " & Convert.ToString(MaxValue) & "."
            Return False
        End If

        ' chaine acceptable , effacer le message d'erreur 
        errorMessage = ""
        Return True

    End Function

    ''' <summary>
    ''' Valeur doit être comprise entre MinValue et MaxValue 
    ''' </summary>
    Public Function ValidationSaisieEntier(ByVal Texte As String, ByRef errorMessage As String, ByVal MinValue As Single, ByVal MaxValue As Single) As Boolean

        ' Assurer que Texte n'est pas nul 
        If Texte.Length = 0 Then
            errorMessage = "Une valeur est requise."
            Return False
        End If

        ' Assurer que le texte est un nombre 
        Dim Value As Single
        Try
            Value = Convert.ToSingle(Texte)
        Catch ex As Exception
            Value = 0
            errorMessage = "La valeur saisie n'est pas une valeur numérique correcte."
            Return False
        End Try

        ' Assurer que le nombre est dans la plage requise 
        If Value < MinValue Then
            errorMessage = "La valeur saisie doit être supérieure à " & Convert.ToString(MinValue) & "."
            Return False
        End If

        If Value > MaxValue Then
            errorMessage = "La valeur saisie doit être inférieure à " & Convert.ToString(MaxValue) & "."
            Return False
        End If

        'On vérifie que la valeur saisie est bien un entier
        If Value <> Int(Value) Then
            ' The range is checked first, so with MaxValue 2 an input of 2.5 gets the range
            ' message; Int rounds toward negative infinity, so 3.0 passes as whole and -1.5 fails
            ' because Int gives -2.
            errorMessage = "La valeur saisie doit être une valeur entière."
            Return False
        End If

        ' chaine acceptable , effacer le message d'erreur 
        errorMessage = ""
        Return True

    End Function


End Module
