Imports JaltaVan

''' <summary>Opens the main form as the start does, and answers the dialogs it opens as a user would.</summary>
Module Ui
    ''' <summary>Creates and shows frmMainAssets with the rights the start grants.</summary>
    Public Function OpenMain() As frmMainAssets
        MCGlobals.AllowAdd = True
        MCGlobals.AllowUpdate = True
        MCGlobals.AllowDelete = True
        Dim form As New frmMainAssets
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Arranges for the next dialog whose Text contains textPart to be answered by answer once it
    ''' is open (message boxes too: their Text is the caption); run the action that opens it after
    ''' this call.
    ''' </summary>
    Public Sub Answer(ByVal textPart As String, ByVal answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Visible AndAlso f.Modal AndAlso f.Text.Contains(textPart) Then
                        timer.Stop()
                        timer.Dispose()
                        answer(f)
                        Exit Sub
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>The message of a message box (Mono's MessageBoxForm keeps it in msgbox_text).</summary>
    Public Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>Clicks the button with the given name or caption on the form.</summary>
    Public Sub Press(ByVal form As Form, ByVal button As String)
        Find(Of Button)(form, Function(b) b.Name = button OrElse b.Text.Replace("&", "") = button).PerformClick()
    End Sub

    ''' <summary>The first control of type T on the form that matches.</summary>
    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            Dim hit As T = TryCast(c, T)
            If hit IsNot Nothing AndAlso match(hit) Then Return hit
            hit = Find(c, match)
            If hit IsNot Nothing Then Return hit
        Next
        Return Nothing
    End Function

    ''' <summary>Answers the next lookup dialog by choosing the item whose text contains pick.</summary>
    Public Sub PickInLookup(ByVal pick As String)
        Answer("Lookup", Sub(f)
                             Dim list As ListBox = Find(Of ListBox)(f, Function(l) l.Name = "lstItems")
                             For i As Integer = 0 To list.Items.Count - 1
                                 If list.GetItemText(list.Items(i)).Contains(pick) Then list.SelectedIndex = i
                             Next
                             Press(f, "btnOK")
                         End Sub)
    End Sub
End Module
