' Edits one equipment log entry bound through bsEquipLog to the EquipLog table. Callers run
' LoadandConnect first, which refills the table and then either adds a row stamped with a fresh
' ID, the asset ID and today's date, or moves the binding to an existing entry. The title and
' details buttons open an external text editor and copy its plain text back on OK. Accept commits
' and saves, retrying once after a merge when the error mentions "currency". Accept and Cancel
' hide the form rather than close it, so the caller reads DialogResult.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Public Class frmAssetHistory

    Private Sub frmAssetHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub RefreshData()
        taEquipLog.Fill(EvvaRixDataSet.EquipLog)
    End Sub
    Public Sub LoadandConnect(AssetUID As Guid, IsNew As Boolean, LogUID As Guid)
        'Displays the data on the form
        'save tables to datasets
        RefreshData()
        '===================================
        'Connect the Data to the bound controls on the form
        'new log
        If IsNew Or LogUID = Guid.Empty Then
            Me.Text = "New Log Entry"
            ' AddNew puts the new row last; making it Current lets the DataRowView read next, and the
            ' bound editors, be that new row.
            bsEquipLog.AddNew()
            bsEquipLog.MoveLast()
            Dim DRV As DataRowView
            DRV = bsEquipLog.Current
            DRV.Item("LogID") = Guid.NewGuid
            txtLogTitle.Text = "New"
            DRV.Item("Entry") = "New"
            DRV.Item("EquipID") = AssetUID
            ' FormatDateTime returns a string, so the date is written in the current culture's
            ' short-date form.
            DRV.Item("Date") = FormatDateTime(Now, DateFormat.ShortDate)
        Else
            ' Find returns the row index whose LogID matches the GUID's string form, and the bound
            ' editors show that row.
            bsEquipLog.Position = bsEquipLog.Find("LogID", LogUID.ToString)
        End If

    End Sub
    Private Sub btnEditDetails_Click(sender As Object, e As EventArgs) Handles btnEditDetails.Click
        Dim sstDoc As New sstDocs.sstDocs

        ' The box changes only when the editor returns OK.
        If sstDoc.ShowTextEditor(txtLogDetails.Text, "Edit History Log Details", "") = DialogResult.OK Then txtLogDetails.Text = sstDoc.PlainText
        sstDoc = Nothing
    End Sub
    Private Sub btnEditTitle_Click(sender As Object, e As EventArgs) Handles btnEditTitle.Click
        Dim sstDoc As New sstDocs.sstDocs

        If sstDoc.ShowTextEditor(txtLogTitle.Text, "Edit History Log Details", "") = DialogResult.OK Then txtLogTitle.Text = sstDoc.PlainText
        sstDoc = Nothing
    End Sub
    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click
        Dim strError As String
        Try
            'asset History info
            taEquipLog.Adapter.ContinueUpdateOnError = True
            If AllowUpdate Then
                bsEquipLog.EndEdit()
                taEquipLog.Update(EvvaRixDataSet.EquipLog)
            End If


        Catch ex As Exception
            strError = ex.Message
            ' Errors that mention DeleteCommand are dropped without a message.
            If InStr(strError, "DeleteCommand") < 1 Then
                If InStr(strError, "currency") > 0 Then

                    Try
                        Dim dtFresh As DataTable = EvvaRixDataSet.EquipLog.Clone()
                        taEquipLog.Adapter.Fill(dtFresh)
                        ' With preserveChanges True, local edits survive while the freshly read
                        ' rows supply the other values, so the second Update runs against current
                        ' data.
                        EvvaRixDataSet.EquipLog.Merge(dtFresh, True)
                        bsEquipLog.EndEdit()
                        taEquipLog.Update(EvvaRixDataSet.EquipLog)
                    Catch ex2 As Exception
                        MessageBox.Show(ex2.Message, "Save History", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    MessageBox.Show(ex.Message, "Save Historys", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End Try

        ' OK is returned even when the save reported an error.
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub


    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
