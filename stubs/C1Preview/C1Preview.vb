' Stand-in for ComponentOne C1.C1Preview (C1PrintDocument and its render objects): the reports
' build the same document tree, and LayoutPages lays it out as plain text pages: the page header,
' the body's objects in order (each table row by row), and the footer with [PageNo] and
' [PageCount] filled in. A page is 80 characters by 60 lines in portrait, 110 by 45 in landscape.
Imports System.Drawing

Namespace C1.C1Preview

    Public Enum AlignHorzEnum
        Left
        Center
        Right
        ''' <summary>
        ''' Justify is laid out like Left here, since Align pads it on the right, unlike
        ''' ComponentOne, which stretches justified lines to the full width.
        ''' </summary>
        Justify
    End Enum

    Public Class LineDef
        Public Property Width As String
        Public Property Color As Color

        Public Sub New(width As String, color As Color)
            Me.Width = width
            Me.Color = color
        End Sub

        Public Shared ReadOnly Property [Default] As LineDef
            Get
                Return New LineDef("0.5pt", Color.Black)
            End Get
        End Property
    End Class

    ''' <summary>Borders of an object or cell, and the grid lines of a table.</summary>
    Public Class Borders
        Public Property Top As LineDef
        Public Property Bottom As LineDef
        ''' <summary>
        ''' Left and Right borders draw nothing in this stub; only Top and Bottom add a rule of
        ''' dashes, unlike ComponentOne, which draws every side that is set.
        ''' </summary>
        Public Property Left As LineDef
        Public Property Right As LineDef

        Public Property All As LineDef
            Get
                Return Top
            End Get
            Set(value As LineDef)
                Top = value
                Bottom = value
                Left = value
                Right = value
            End Set
        End Property
    End Class

    Public Class Spacing
        Public Property Top As String
        Public Property Bottom As String
    End Class

    ''' <summary>
    ''' Only TextAlignHorz, whether Borders.Top and Borders.Bottom are set, and whether
    ''' GridLines.Top is set change the layout in this stub; fonts, sizes, bold, colors, spacing and
    ''' line widths are ignored, unlike ComponentOne, which renders them.
    ''' </summary>
    Public Class Style
        Public Property TextAlignHorz As AlignHorzEnum = AlignHorzEnum.Left
        Public Property Spacing As New Spacing
        Public Property Borders As New Borders
        Public Property GridLines As New Borders
        Public Property FontSize As Single = 10
        Public Property FontBold As Boolean
        Public Property BackColor As Color
        Public Property Font As Font = SystemFonts.DefaultFont
    End Class

    ''' <summary>A run of lines kept on one page; Repeat is printed first when it starts a new page.</summary>
    Friend Class Block
        Public Lines As New List(Of String)
        Public Repeat As List(Of String)
    End Class

    Public MustInherit Class RenderObject
        Public Property Style As New Style

        ''' <summary>Adds the object's lines for a page width; fill replaces page fields in texts.</summary>
        Friend MustOverride Sub Layout(width As Integer, blocks As List(Of Block), fill As Func(Of String, String))

        Friend Shared Function SplitLines(text As String) As String()
            If String.IsNullOrEmpty(text) Then Return New String() {}
            Return text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
        End Function

        Friend Shared Function Align(text As String, width As Integer, how As AlignHorzEnum) As String
            If text.Length >= width Then Return text
            If how = AlignHorzEnum.Right Then Return text.PadLeft(width)
            If how = AlignHorzEnum.Center Then Return text.PadLeft(text.Length + (width - text.Length) \ 2).PadRight(width)
            Return text.PadRight(width)
        End Function

        ''' <summary>Lays out a plain text with the object's alignment and top and bottom borders.</summary>
        Friend Sub LayoutText(text As String, width As Integer, blocks As List(Of Block), fill As Func(Of String, String))
            Dim b As New Block
            If Style.Borders.Top IsNot Nothing Then b.Lines.Add(New String("-"c, width))
            For Each line As String In SplitLines(fill(text))
                b.Lines.Add(Align(line, width, Style.TextAlignHorz).TrimEnd())
            Next
            If Style.Borders.Bottom IsNot Nothing Then b.Lines.Add(New String("-"c, width))
            If b.Lines.Count > 0 Then blocks.Add(b)
        End Sub
    End Class

    Public Class RenderText
        Inherits RenderObject
        Public Property Text As String = ""

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            Me.Text = text
        End Sub

        Friend Overrides Sub Layout(width As Integer, blocks As List(Of Block), fill As Func(Of String, String))
            LayoutText(Text, width, blocks, fill)
        End Sub
    End Class

    ''' <summary>
    ''' Lays out Text as plain lines with no formatting, unlike ComponentOne's RenderRichText, which
    ''' renders formatted rich text.
    ''' </summary>
    Public Class RenderRichText
        Inherits RenderText
    End Class

    Public Class ParagraphContent
        Friend Text As String = ""

        ''' <summary>
        ''' Only the text is kept; the font and color arguments are ignored, unlike ComponentOne,
        ''' where each added run keeps its own font and color.
        ''' </summary>
        Public Sub AddText(text As String, font As Font, color As Color)
            Me.Text &= text
        End Sub
    End Class

    Public Class RenderParagraph
        Inherits RenderObject
        Public ReadOnly Property Content As New ParagraphContent

        Friend Overrides Sub Layout(width As Integer, blocks As List(Of Block), fill As Func(Of String, String))
            LayoutText(Content.Text, width, blocks, fill)
        End Sub
    End Class

    Public Class RenderArea
        Inherits RenderObject
        Public ReadOnly Property Children As New List(Of RenderObject)

        Friend Overrides Sub Layout(width As Integer, blocks As List(Of Block), fill As Func(Of String, String))
            For Each child As RenderObject In Children
                child.Layout(width, blocks, fill)
            Next
        End Sub
    End Class

    Public Class TableCell
        Public Property Text As String = ""
        Public Property SpanCols As Integer = 1
        Public Property Style As New Style
    End Class

    Public Class TableRowGroup
        Friend First, Count As Integer
        Public Property PageHeader As Boolean
    End Class

    Public Class TableRows
        Friend List As New List(Of Dictionary(Of Integer, TableCell))

        ''' <summary>Inserts count empty rows before row index.</summary>
        Public Sub Insert(index As Integer, count As Integer)
            Do While List.Count < index
                List.Add(New Dictionary(Of Integer, TableCell))
            Loop
            For i As Integer = 1 To count
                List.Insert(index, New Dictionary(Of Integer, TableCell))
            Next
        End Sub
    End Class

    Public Class RenderTable
        Inherits RenderObject
        Public ReadOnly Property Rows As New TableRows
        Private ReadOnly groups As New List(Of TableRowGroup)

        ''' <summary>The cell at row, col; rows and cells are created on first use.</summary>
        Public ReadOnly Property Cells(row As Integer, col As Integer) As TableCell
            Get
                Rows.Insert(Rows.List.Count, row + 1 - Rows.List.Count)
                If Not Rows.List(row).ContainsKey(col) Then Rows.List(row)(col) = New TableCell
                Return Rows.List(row)(col)
            End Get
        End Property

        Public ReadOnly Property RowGroups(first As Integer, count As Integer) As TableRowGroup
            Get
                For Each g As TableRowGroup In groups
                    If g.First = first AndAlso g.Count = count Then Return g
                Next
                groups.Add(New TableRowGroup With {.First = first, .Count = count})
                Return groups(groups.Count - 1)
            End Get
        End Property

        ''' <summary>
        ''' Columns share the width equally and a cell spans its columns; a longer text is not cut.
        ''' Grid lines draw "|" between cells and a rule under each row. Each row is one block, and
        ''' the page header rows are repeated on a new page.
        ''' </summary>
        Friend Overrides Sub Layout(width As Integer, blocks As List(Of Block), fill As Func(Of String, String))
            Dim nCols As Integer = 0
            For Each row As Dictionary(Of Integer, TableCell) In Rows.List
                For Each kv As KeyValuePair(Of Integer, TableCell) In row
                    nCols = Math.Max(nCols, kv.Key + Math.Max(1, kv.Value.SpanCols))
                Next
            Next
            Dim grid As Boolean = Style.GridLines.Top IsNot Nothing
            Dim colW As Integer = Math.Max(1, (width - nCols - 1) \ Math.Max(1, nCols))
            Dim repeat As New List(Of String)
            For r As Integer = 0 To Rows.List.Count - 1
                Dim cells As New List(Of TableCell)
                Dim c As Integer = 0
                Do While c < nCols
                    Dim cell As TableCell = Nothing
                    If Not Rows.List(r).TryGetValue(c, cell) Then cell = New TableCell
                    cells.Add(cell)
                    c += Math.Max(1, cell.SpanCols)
                Loop
                Dim b As New Block
                Dim i As Integer = 0
                Do
                    Dim parts As New List(Of String)
                    Dim more As Boolean = False
                    For Each cell As TableCell In cells
                        Dim lines As String() = SplitLines(fill(cell.Text))
                        parts.Add(Align(If(i < lines.Length, lines(i), ""), Math.Max(1, cell.SpanCols) * (colW + 1) - 1, cell.Style.TextAlignHorz))
                        more = more OrElse i + 1 < lines.Length
                    Next
                    b.Lines.Add(If(grid, "|" & String.Join("|", parts) & "|", String.Join(" ", parts).TrimEnd()))
                    i += 1
                    If Not more Then Exit Do
                Loop
                If grid Then b.Lines.Add(New String("-"c, nCols * (colW + 1) + 1))
                If IsHeaderRow(r) Then
                    repeat.AddRange(b.Lines)
                ElseIf repeat.Count > 0 Then
                    b.Repeat = repeat
                End If
                blocks.Add(b)
            Next
        End Sub

        Private Function IsHeaderRow(r As Integer) As Boolean
            For Each g As TableRowGroup In groups
                If g.PageHeader AndAlso r >= g.First AndAlso r < g.First + g.Count Then Return True
            Next
            Return False
        End Function
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
    End Class

    Public Class PageLayout
        Public Property PageHeader As RenderObject
        Public Property PageFooter As RenderObject
        Public Property PageSettings As New PageSettings
    End Class

    Public Class C1PrintDocument
        Public Property PageLayout As New PageLayout
        Public ReadOnly Property Body As New RenderArea

        ''' <summary>Removes the document's content.</summary>
        Public Sub Clear()
            Body.Children.Clear()
        End Sub

        ''' <summary>The document laid out as text: one array of lines per page.</summary>
        Public Function LayoutPages() As List(Of String())
            Dim landscape As Boolean = PageLayout.PageSettings.Landscape
            Dim width As Integer = If(landscape, 110, 80)
            Dim room As Integer = If(landscape, 45, 60) - Margin(PageLayout.PageHeader, width, 1, 1).Count -
                Margin(PageLayout.PageFooter, width, 1, 1).Count
            Dim blocks As New List(Of Block)
            Body.Layout(width, blocks, Function(s) s)
            Dim pages As New List(Of List(Of String)) From {New List(Of String)}
            For Each b As Block In blocks
                Dim page As List(Of String) = pages(pages.Count - 1)
                If page.Count > 0 AndAlso page.Count + b.Lines.Count > room Then
                    page = New List(Of String)
                    pages.Add(page)
                    If b.Repeat IsNot Nothing Then page.AddRange(b.Repeat)
                End If
                ' A block taller than a page breaks where the page is full.
                For Each line As String In b.Lines
                    If page.Count >= Math.Max(1, room) Then
                        page = New List(Of String)
                        pages.Add(page)
                    End If
                    page.Add(line)
                Next
            Next
            Dim result As New List(Of String())
            For i As Integer = 0 To pages.Count - 1
                Dim lines As List(Of String) = Margin(PageLayout.PageHeader, width, i + 1, pages.Count)
                lines.AddRange(pages(i))
                lines.AddRange(Margin(PageLayout.PageFooter, width, i + 1, pages.Count))
                result.Add(lines.ToArray())
            Next
            Return result
        End Function

        Private Function Margin(obj As RenderObject, width As Integer, pageNo As Integer, pageCount As Integer) As List(Of String)
            Dim blocks As New List(Of Block)
            Dim lines As New List(Of String)
            If obj IsNot Nothing Then
                obj.Layout(width, blocks, Function(s) s.Replace("[PageNo]", pageNo.ToString()).Replace("[PageCount]", pageCount.ToString()))
            End If
            For Each b As Block In blocks
                lines.AddRange(b.Lines)
            Next
            Return lines
        End Function
    End Class

End Namespace
