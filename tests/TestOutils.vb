Imports System.Reflection

''' <summary>What the test fixtures share to drive the program's windows as a user would.</summary>
Public Module TestOutils

    Public ReadOnly Property P As Principale
        Get
            Return MIMENIA.My.MyProject.Forms.Principale
        End Get
    End Property

    ''' <summary>Calls a method of a form or module by name, private ones too, as its event would.</summary>
    Public Function Appeler(ByVal cible As Object, ByVal methode As String, ParamArray args() As Object) As Object
        Return cible.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(cible, args)
    End Function

    ''' <summary>
    ''' Runs action while a timer answers its modal windows: message boxes with their first button
    ''' (OK / Oui), the program's MsgBoxForm with OK, other windows through reponse (run from the
    ''' window's own message loop, so that it may open further windows), then closes them.
    ''' Returns the message texts and window type names seen.
    ''' </summary>
    Public Function Dialogues(ByVal action As Action, Optional ByVal reponse As Action(Of Form) = Nothing) As List(Of String)
        Dim vus As New List(Of String)
        Dim traites As New HashSet(Of Form)
        Dim erreur As Exception = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim f As Form = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible AndAlso Not traites.Contains(x)).LastOrDefault
                If f Is Nothing Then Return
                traites.Add(f)
                If f.GetType.Name = "MessageBoxForm" Then
                    Dim champ = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    vus.Add("MsgBox: " & If(champ Is Nothing, "", champ.GetValue(f)))
                    f.Controls.OfType(Of Button).First.PerformClick()
                ElseIf TypeOf f Is MsgBoxForm Then
                    vus.Add("MsgBoxForm")
                    CType(f, MsgBoxForm).Button_OK.PerformClick()
                Else
                    vus.Add(f.GetType.Name)
                    f.BeginInvoke(New Action(
                        Sub()
                            Try
                                If reponse IsNot Nothing Then reponse(f)
                            Catch ex As Exception
                                If erreur Is Nothing Then erreur = ex
                            End Try
                            If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                        End Sub))
                End If
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
        Return vus
    End Function
End Module
