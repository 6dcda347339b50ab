Imports JaltaVan

''' <summary>Opens the main form as the start does, and answers the dialogs it opens as a user would.</summary>
Module Ui
    ''' <summary>Creates and shows frmMainAssets with the rights the start grants (or none).</summary>
    Public Function OpenMain(Optional ByVal rights As Boolean = True) As frmMainAssets
        MCGlobals.AllowAdd = rights
        MCGlobals.AllowUpdate = rights
        MCGlobals.AllowDelete = rights
        Dim form As New frmMainAssets
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Opens frmMainAssets as the start does, on the given asset.</summary>
    Public Function OpenMain(ByVal asset As Guid) As frmMainAssets
        Dim form As frmMainAssets = OpenMain()
        form.bsAssets.Position = form.bsAssets.Find("EquipID", asset)
        Return form
    End Function

    ''' <summary>Types text into an editor's box.</summary>
    Public Sub TypeInto(ByVal edit As Control, ByVal text As String)
        Find(Of TextBox)(edit, Function(t) True).Text = text
    End Sub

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
        Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(box)))
    End Function

    ''' <summary>The message of the last dialog answered through Reply.</summary>
    Public LastMessage As String

    ''' <summary>Answers the next dialog whose caption contains caption with the button, keeping its message in LastMessage.</summary>
    Public Sub Reply(ByVal caption As String, Optional ByVal button As String = "OK")
        Answer(caption, Sub(f)
                            LastMessage = MessageText(f)
                            Press(f, button)
                        End Sub)
    End Sub

    ''' <summary>Clicks the button with the given name or caption on the form.</summary>
    Public Sub Press(ByVal form As Form, ByVal button As String)
        Find(Of Button)(form, Function(b) b.Name = button OrElse b.Text.Replace("&", "") = button).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks the navigator's button that shows the given glyph (+ Append, - Remove, ok End Edit,
    ''' x Cancel Edit, |< < > >| moves), which must be showing and enabled, as must all its buttons
    ''' be, side by side inside the navigator.
    ''' </summary>
    Public Sub ClickNavigator(ByVal navigator As Control, ByVal glyph As String)
        Dim strip As ToolStrip = Find(Of ToolStrip)(navigator, Function(t) True)
        Dim item As ToolStripItem = strip.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = glyph)
        Assert.True(strip.Visible AndAlso item.Enabled, navigator.Name & " " & glyph & " cannot be clicked")
        Dim shown = strip.Items.Cast(Of ToolStripItem).Where(Function(i) TypeOf i Is ToolStripButton AndAlso i.Available).ToList()
        For n As Integer = 0 To shown.Count - 1
            Assert.True(shown(n).Placement = ToolStripItemPlacement.Main AndAlso navigator.ClientRectangle.Contains(shown(n).Bounds), navigator.Name & " " & shown(n).Text & " is out of reach")
            If n > 0 Then Assert.True(shown(n).Bounds.Left >= shown(n - 1).Bounds.Right, navigator.Name & " " & shown(n).Text & " overlaps " & shown(n - 1).Text)
        Next
        item.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a grid's row, in its first column, with the left mouse button.</summary>
    Public Sub ClickGridRow(ByVal grid As DataGridView, ByVal row As Integer)
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(0, row, False)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
        For Each handler As String In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {args})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Presses a key in the control of the form that has the focus, as the message loop passes it on.</summary>
    Public Sub PressKey(ByVal form As Form, ByVal key As Keys)
        Dim target As Control = If(Find(Of Control)(form, Function(c) c.Focused), form)
        Dim m As Message = Message.Create(target.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        If target.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {m})
        End If
        Application.DoEvents()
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

    ''' <summary>
    ''' Runs an action that prints with the printer stand-in, into a fresh folder, and returns the
    ''' text of the pages printed ("" when nothing was printed).
    ''' </summary>
    Public Function Printed(ByVal action As Action) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)
        Environment.SetEnvironmentVariable("PRINT_FOLDER", folder)
        action()
        If Not IO.Directory.Exists(folder) Then Return ""
        Return String.Join(vbLf, IO.Directory.GetFiles(folder).Select(AddressOf IO.File.ReadAllText))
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
