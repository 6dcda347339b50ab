' Stand-in for the maker's sstDocs library: the text editor dialog (sstDocs.ShowTextEditor and
' PlainText) and modGeneralFunctions.TimeToString.
Imports System.Windows.Forms

Namespace sstDocs

    Public Class sstDocs
        ''' <summary>The edited text, set when the editor closes with OK.</summary>
        Public Property PlainText As String = ""

        ''' <summary>
        ''' Modal dialog "frmTextEditor" (Text = title) with a multiline TextBox "txtText" holding
        ''' text, and OK and Cancel. options is not used here.
        ''' </summary>
        Public Function ShowTextEditor(text As String, title As String, options As String) As DialogResult
            Using dlg As New MakerDialog("frmTextEditor", title)
                Dim txt As New TextBox With {.Name = "txtText", .Multiline = True, .AcceptsReturn = True,
                    .ScrollBars = ScrollBars.Vertical, .Text = text}
                dlg.AddFill(txt)
                dlg.Size = New Drawing.Size(500, 350)
                Dim result As DialogResult = dlg.ShowDialog()
                If result = DialogResult.OK Then PlainText = txt.Text
                Return result
            End Using
        End Function
    End Class

    Public Module modGeneralFunctions
        ''' <summary>A time in hours as text, e.g. 2.5 gives "2 Hrs 30 Min".</summary>
        Public Function TimeToString(hours As Double) As String
            Dim minutes As Long = CLng(Math.Round(hours * 60))
            Return (minutes \ 60) & " Hrs " & (minutes Mod 60) & " Min"
        End Function
    End Module

End Namespace
