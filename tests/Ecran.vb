Imports System.Reflection
Imports System.Threading

''' <summary>
''' The program's forms live on one thread with its message loop, as they do in the program. The
''' tests hand their steps to that thread. A modal window that opens meanwhile (message box, file
''' dialog, results sheet) is given to SurDialogue, whose default notes a message box's text and
''' answers Reponse.
''' </summary>
Public Module Ecran

    Public Dossier As String
    Private ReadOnly Messages As New List(Of String)
    Private Reponse As DialogResult = DialogResult.No
    Private SurDialogue As Action(Of Form)

    Private hote As Form
    Private fenetre As Evredex.Principal
    Private fin As Boolean
    Private ReadOnly vus As New HashSet(Of Form)
    Private affichage As IntPtr

    ''' <summary>The default instance that AffichageResultats reads: My.Forms keeps one per thread, this is the program thread's.</summary>
    Public ReadOnly Property Principal As Evredex.Principal
        Get
            Demarrer()
            Return fenetre
        End Get
    End Property

    Public Sub Executer(ByVal etape As Action)
        Demarrer()
        Dim erreur As Exception = Nothing
        hote.Invoke(Sub()
                        Try
                            etape()
                        Catch ex As Exception
                            erreur = ex
                        End Try
                    End Sub)
        If erreur IsNot Nothing Then Throw New TargetInvocationException(erreur)
    End Sub

    ''' <summary>Runs a step with every dialog it opens handled by dialogue, or answered reponse, and returns their texts.</summary>
    Public Function Dialogues(ByVal etape As Action, Optional ByVal reponse As DialogResult = DialogResult.No, Optional ByVal dialogue As Action(Of Form) = Nothing) As List(Of String)
        Messages.Clear()
        Ecran.Reponse = reponse
        SurDialogue = dialogue
        Try
            Executer(Sub()
                         Oublier()
                         etape()
                     End Sub)
        Finally
            SurDialogue = Nothing
        End Try
        Return New List(Of String)(Messages)
    End Function

    Public Function TexteMessage(ByVal f As Form) As String
        Dim champ = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(champ Is Nothing, f.Text, CStr(champ.GetValue(f)))
    End Function

    ''' <summary>What a user's click does: the control's Click event.</summary>
    Public Sub Cliquer(ByVal c As Control)
        Invoquer(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>What leaving a field does: Validating, then Validated when it is not cancelled.</summary>
    Public Function Valider(ByVal c As Control) As Boolean
        Dim e As New ComponentModel.CancelEventArgs
        Invoquer(c, "OnValidating", e)
        If Not e.Cancel Then Invoquer(c, "OnValidated", EventArgs.Empty)
        Return Not e.Cancel
    End Function

    ''' <summary>Types a value into a field, checks that leaving it is refused with that message, then puts the old value back.</summary>
    Public Sub Refuser(ByVal champ As TextBox, ByVal valeur As String, ByVal fin As String)
        Dim ancien = champ.Text
        champ.Text = valeur
        Assert.False(Valider(champ))
        Assert.Equal("La valeur saisie doit être " & fin, Principal.ErrorProvider.GetError(champ))
        champ.Text = ancien
        Assert.True(Valider(champ))
    End Sub

    ''' <summary>Answers a file dialog as a user does: types the name and presses its Open or Save button.</summary>
    Public Sub ChoisirFichier(ByVal f As Form, ByVal chemin As String)
        Dim boutons = f.Controls.OfType(Of Button)().Where(Function(b) b.Text = "Open" OrElse b.Text = "Save")
        f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = chemin
        ' Mono keeps the result of the dialog's last showing, and a click that sets the same result does not close it.
        f.DialogResult = DialogResult.None
        boutons.First().PerformClick()
    End Sub

    Private Sub Invoquer(ByVal c As Control, ByVal methode As String, ByVal e As EventArgs)
        c.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Private Sub Demarrer()
        If hote IsNot Nothing Then Return
        ' Mono's forms fail for good if the display refuses their first connection, as it now and then did just after xvfb-run started it:
        ' connect first, waiting for it, and keep this connection open so that the display does not reset between two clients.
        For essai = 1 To 50
            affichage = XOpenDisplay(IntPtr.Zero)
            If affichage <> IntPtr.Zero Then Exit For
            Thread.Sleep(100)
        Next
        Dim pret As New ManualResetEvent(False)
        Dim fil As New Thread(Sub()
                                  hote = New Form With {.ShowInTaskbar = False}
                                  Dim horloge As New System.Windows.Forms.Timer With {.Interval = 100}
                                  AddHandler horloge.Tick, AddressOf Surveiller
                                  horloge.Start()
                                  Dim poignee = hote.Handle
                                  pret.Set()
                                  Do Until fin
                                      Application.DoEvents()
                                      Thread.Sleep(10)
                                  Loop
                              End Sub)
        fil.SetApartmentState(ApartmentState.STA)
        fil.IsBackground = True
        fil.Start()
        pret.WaitOne()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             fin = True
                                                             fil.Join()
                                                         End Sub
        Executer(AddressOf Ouvrir)
    End Sub

    Private Declare Function XOpenDisplay Lib "libX11" (ByVal nom As IntPtr) As IntPtr

    ''' <summary>Lays the program's folders (Data/, Calcul/, TRNSYS/) in a folder of the tests' own and starts Principal from it.</summary>
    Private Sub Ouvrir()
        Dim programme = AppDomain.CurrentDomain.BaseDirectory
        Dossier = Path.Combine(Path.GetTempPath(), "evredex-tests-" & Guid.NewGuid().ToString("N"))
        For Each sousDossier In {"Data", "Calcul", "Etudes", "TRNSYS"}
            Directory.CreateDirectory(Path.Combine(Dossier, sousDossier))
            If Not Directory.Exists(Path.Combine(programme, sousDossier)) Then Continue For
            For Each fichier In Directory.GetFiles(Path.Combine(programme, sousDossier))
                File.Copy(fichier, Path.Combine(Dossier, sousDossier, Path.GetFileName(fichier)))
            Next
        Next
        Directory.SetCurrentDirectory(Dossier)
        ' Mono reads the settings from the entry program's file, here the test host's: point TRNSYS at the stand-in as Evredex.exe.config does.
        Evredex.My.MySettings.Default("TRNSYS_Exe") = "TRNSYS/TRNEXE.exe"
        fenetre = Evredex.My.MyProject.Forms.Principal
        fenetre.Show()
    End Sub

    ''' <summary>Hands each modal window to SurDialogue once each time it is shown.</summary>
    Private Sub Surveiller(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Oublier().Where(Function(o) vus.Add(o))
            If SurDialogue IsNot Nothing AndAlso f.GetType().Name <> "MessageBoxForm" Then
                SurDialogue(f)
            Else
                Messages.Add(TexteMessage(f))
                f.DialogResult = Reponse
            End If
        Next
    End Sub

    ''' <summary>The modal windows open now; the others are forgotten, so that one shown again is handled again.</summary>
    Private Function Oublier() As List(Of Form)
        Dim ouvertes = Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot hote AndAlso f.Modal AndAlso f.Visible).ToList()
        vus.RemoveWhere(Function(f) Not ouvertes.Contains(f))
        Return ouvertes
    End Function

End Module
