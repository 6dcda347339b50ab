' Stand-in for the maker's SSTPreview library (sstPreview.ShowDocument): shows a C1PrintDocument
' laid out as text (C1Preview stand-in) in a window, or "prints" it. There is no printer here:
' paPrint and paQWIKPrint write the pages to a new text file in the folder named by the
' environment variable PRINT_FOLDER (the system's temp folder when it is not set).
Imports System.IO
Imports System.Windows.Forms
Imports C1.C1Preview

Namespace SSTPreview

    Public Class sstPreview

        Public Enum pntAction
            paPreview
            paPrint
            paQWIKPrint
        End Enum

        ''' <summary>Previews (modal window "Print Preview") or prints the document; True when done.</summary>
        Public Function ShowDocument(doc As C1PrintDocument, action As pntAction, printerName As String) As Boolean
            Dim pages As List(Of String()) = doc.LayoutPages()
            If action = pntAction.paPreview Then
                Dim texts As New List(Of String)
                For Each page As String() In pages
                    texts.Add(String.Join(vbCrLf, page))
                Next
                Using frm As New Form, txt As New TextBox, btn As New Button
                    frm.Name = "frmPreview"
                    frm.Text = "Print Preview - " & Title(doc)
                    frm.Size = New Drawing.Size(900, 700)
                    txt.Name = "txtPages"
                    txt.Multiline = True
                    txt.ReadOnly = True
                    txt.WordWrap = False
                    txt.ScrollBars = ScrollBars.Both
                    txt.Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9)
                    txt.Dock = DockStyle.Fill
                    txt.Text = String.Join(vbCrLf & vbCrLf, texts)
                    btn.Name = "btnClose"
                    btn.Text = "Close"
                    btn.Dock = DockStyle.Bottom
                    btn.DialogResult = DialogResult.OK
                    frm.Controls.Add(txt)
                    frm.Controls.Add(btn)
                    frm.CancelButton = btn
                    frm.ActiveControl = btn
                    frm.ShowDialog()
                End Using
                Return True
            End If
            Dim folder As String = Environment.GetEnvironmentVariable("PRINT_FOLDER")
            If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
            Directory.CreateDirectory(folder)
            Dim name As String = Title(doc)
            For Each ch As Char In Path.GetInvalidFileNameChars()
                name = name.Replace(ch, "_"c)
            Next
            name = Path.Combine(folder, name & "_" & Now.ToString("yyyyMMdd-HHmmss"))
            Dim file As String = name & ".txt"
            Dim n As Integer = 1
            Do While IO.File.Exists(file)
                n += 1
                file = name & "-" & n & ".txt"
            Loop
            Dim lines As New List(Of String)
            For Each page As String() In pages
                If lines.Count > 0 Then lines.Add(ControlChars.FormFeed)
                lines.AddRange(page)
            Next
            IO.File.WriteAllLines(file, lines)
            Return True
        End Function

        ''' <summary>The first line of the page header's text, or "Report".</summary>
        Private Function Title(doc As C1PrintDocument) As String
            Dim hdr As RenderText = TryCast(doc.PageLayout.PageHeader, RenderText)
            If hdr Is Nothing OrElse hdr.Text.Trim() = "" Then Return "Report"
            Return hdr.Text.Split(ControlChars.Cr, ControlChars.Lf)(0).Trim()
        End Function
    End Class

End Namespace
