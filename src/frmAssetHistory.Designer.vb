<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssetHistory
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetHistory))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.dateLog = New DevExpress.XtraEditors.DateEdit()
        Me.bsEquipLog = New System.Windows.Forms.BindingSource(Me.components)
        Me.EvvaRixDataSet = New JaltaVan.EvvaRixDataSet()
        Me.lblLogDate = New DevExpress.XtraEditors.LabelControl()
        Me.txtLogDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLogTitle = New DevExpress.XtraEditors.MemoEdit()
        Me.lblLogEntry = New DevExpress.XtraEditors.LabelControl()
        Me.taEquipLog = New JaltaVan.EvvaRixDataSetTableAdapters.EquipLogTableAdapter()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditTitle = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dateLog.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEquipLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.largeImages
        Me.Label1.Location = New System.Drawing.Point(15, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 29)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "        Equipment History Log"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "History Log32h.png")
        Me.largeImages.Images.SetKeyName(1, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(2, "check2_32h.png")
        '
        'dateLog
        '
        Me.dateLog.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEquipLog, "Date", True))
        Me.dateLog.EditValue = Nothing
        Me.dateLog.Location = New System.Drawing.Point(114, 64)
        Me.dateLog.Name = "dateLog"
        Me.dateLog.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLog.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLog.Size = New System.Drawing.Size(100, 20)
        Me.dateLog.TabIndex = 13
        '
        'bsEquipLog
        '
        Me.bsEquipLog.DataMember = "EquipLog"
        Me.bsEquipLog.DataSource = Me.EvvaRixDataSet
        '
        'EvvaRixDataSet
        '
        Me.EvvaRixDataSet.DataSetName = "EvvaRixDataSet"
        Me.EvvaRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblLogDate
        '
        Me.lblLogDate.Location = New System.Drawing.Point(20, 67)
        Me.lblLogDate.Name = "lblLogDate"
        Me.lblLogDate.Size = New System.Drawing.Size(47, 13)
        Me.lblLogDate.TabIndex = 12
        Me.lblLogDate.Text = "Log Date:"
        '
        'txtLogDetails
        '
        Me.txtLogDetails.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEquipLog, "Details", True))
        Me.txtLogDetails.Location = New System.Drawing.Point(114, 188)
        Me.txtLogDetails.Name = "txtLogDetails"
        Me.txtLogDetails.Size = New System.Drawing.Size(409, 211)
        Me.txtLogDetails.TabIndex = 17
        Me.txtLogDetails.UseOptimizedRendering = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 189)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 16
        Me.LabelControl1.Text = "Details:"
        '
        'txtLogTitle
        '
        Me.txtLogTitle.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEquipLog, "Entry", True))
        Me.txtLogTitle.Location = New System.Drawing.Point(115, 105)
        Me.txtLogTitle.Name = "txtLogTitle"
        Me.txtLogTitle.Properties.MaxLength = 200
        Me.txtLogTitle.Size = New System.Drawing.Size(409, 67)
        Me.txtLogTitle.TabIndex = 15
        Me.txtLogTitle.UseOptimizedRendering = True
        '
        'lblLogEntry
        '
        Me.lblLogEntry.Location = New System.Drawing.Point(19, 103)
        Me.lblLogEntry.Name = "lblLogEntry"
        Me.lblLogEntry.Size = New System.Drawing.Size(53, 13)
        Me.lblLogEntry.TabIndex = 14
        Me.lblLogEntry.Text = "Entry Title:"
        '
        'taEquipLog
        '
        Me.taEquipLog.ClearBeforeFill = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 1
        Me.btnCancel.ImageList = Me.largeImages
        Me.btnCancel.Location = New System.Drawing.Point(431, 405)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 51)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 2
        Me.btnAccept.ImageList = Me.largeImages
        Me.btnAccept.Location = New System.Drawing.Point(115, 405)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(93, 51)
        Me.btnAccept.TabIndex = 20
        Me.btnAccept.Text = "Accept"
        '
        'btnEditDetails
        '
        Me.btnEditDetails.Location = New System.Drawing.Point(534, 190)
        Me.btnEditDetails.Name = "btnEditDetails"
        Me.btnEditDetails.Size = New System.Drawing.Size(72, 23)
        Me.btnEditDetails.TabIndex = 19
        Me.btnEditDetails.Text = "Edit Details"
        '
        'btnEditTitle
        '
        Me.btnEditTitle.Location = New System.Drawing.Point(534, 107)
        Me.btnEditTitle.Name = "btnEditTitle"
        Me.btnEditTitle.Size = New System.Drawing.Size(72, 23)
        Me.btnEditTitle.TabIndex = 18
        Me.btnEditTitle.Text = "Edit Title"
        '
        'frmAssetHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(621, 467)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dateLog)
        Me.Controls.Add(Me.lblLogDate)
        Me.Controls.Add(Me.txtLogDetails)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtLogTitle)
        Me.Controls.Add(Me.lblLogEntry)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnEditDetails)
        Me.Controls.Add(Me.btnEditTitle)
        Me.Name = "frmAssetHistory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit History"
        CType(Me.dateLog.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEquipLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvvaRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents dateLog As DevExpress.XtraEditors.DateEdit
    Friend WithEvents bsEquipLog As System.Windows.Forms.BindingSource
    Friend WithEvents EvvaRixDataSet As JaltaVan.EvvaRixDataSet
    Friend WithEvents lblLogDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLogDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLogTitle As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblLogEntry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents taEquipLog As JaltaVan.EvvaRixDataSetTableAdapters.EquipLogTableAdapter
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditDetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditTitle As DevExpress.XtraEditors.SimpleButton
End Class
