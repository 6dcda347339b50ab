' Shared by the maker-library stand-ins in this project (sstDocs, sstMainLookups, sstBarCodes):
' a plain modal dialog with "OK" (btnOK) and "Cancel" (btnCancel) buttons at the bottom.
Imports System.Windows.Forms

Friend Class MakerDialog
    Inherits Form

    Public Sub New(name As String, title As String)
        Me.Name = name
        Text = title
        StartPosition = FormStartPosition.CenterScreen
        Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        Dim cancel As New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel}
        Dim ok As New Button With {.Name = "btnOK", .Text = "OK", .DialogResult = DialogResult.OK}
        bar.Controls.Add(cancel)
        bar.Controls.Add(ok)
        Controls.Add(bar)
        AcceptButton = ok
        CancelButton = cancel
    End Sub

    ''' <summary>Adds a control that fills the space above the buttons.</summary>
    Public Sub AddFill(ctrl As Control)
        ctrl.Dock = DockStyle.Fill
        Controls.Add(ctrl)
        ctrl.BringToFront()
    End Sub
End Class
