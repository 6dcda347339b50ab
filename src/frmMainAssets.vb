Imports JaltaVan.MCGlobals
Imports JaltaVan.Methods
Imports SSTPrintWO.PrintRoutines
Imports sstBarCodes

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Imports SSTPreview.PreviewForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLogType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents groupHistoryLog As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblLogGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupHistoryDetails As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblHistoryDetails As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem28 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem42 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' Generated table adapters have ClearBeforeFill set to True by default. A Fill through any
    ''' adapter here therefore empties its table in EvvaRixDataSet first, and unsaved changes in that
    ''' table are lost on refresh.
    ''' </summary>
    Friend WithEvents taEquipLog As JaltaVan.EvvaRixDataSetTableAdapters.EquipLogTableAdapter
    ''' <summary>
    ''' A BindingSource keeps the current row in an open edit until EndEdit is called. Calling
    ''' Update on this adapter before that misses the pending changes, because Update only writes
    ''' rows whose RowState is no longer Unchanged.
    ''' </summary>
    Friend WithEvents taAssets As JaltaVan.EvvaRixDataSetTableAdapters.EquipmentTableAdapter
    ''' <summary>
    ''' SaveFileDialog1 and OpenFileDialog are created once with the form. Settings such as the
    ''' filter or initial directory stay from the last use unless they are set again before each
    ''' ShowDialog.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' If the database enforces keys between these tables, order matters on save. Parent rows must
    ''' be inserted before child rows such as links, attachments and assemblies, and child deletions
    ''' must be written before parent deletions, or Update throws on the constraint.
    ''' </summary>
    Friend WithEvents taRec_Links As JaltaVan.EvvaRixDataSetTableAdapters.Rec_LinksTableAdapter
    Friend WithEvents taAttachments As JaltaVan.EvvaRixDataSetTableAdapters.AttachmentsTableAdapter
    Friend WithEvents taAssemblies As JaltaVan.EvvaRixDataSetTableAdapters.AssembliesTableAdapter
    ''' <summary>
    ''' Tabs in a TabbedControlGroup are LayoutControlGroups. Selecting a tab in code is done
    ''' through the group's SelectedTabPage, not through an XtraTabControl.
    ''' </summary>
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents taSpecial As JaltaVan.EvvaRixDataSetTableAdapters.SpecialTableAdapter
    Friend WithEvents tabOptions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSubs As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The field has the same name as the System.Windows.Forms.OpenFileDialog type, so inside this
    ''' class the bare name means this instance. Creating another dialog here needs the fully
    ''' qualified type name.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The field has the same name as the System.Windows.Forms.TabControl type, so inside this
    ''' class the bare name means this XtraTabControl. Code that wants the WinForms type must
    ''' qualify it.
    ''' </summary>
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    ''' <summary>
    ''' DockManager1 owns the dock layout of DockPanel1. Controls placed in the panel belong inside
    ''' DockPanel1_Container, which is the panel's client area.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' NavBarItems raise LinkClicked on their own, separately from ribbon buttons. nbPrintPreview
    ''' and nbDefaultSort need their own handlers even where a matching ribbon command exists.
    ''' </summary>
    Friend WithEvents ngFilters As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbPrintPreview As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbMainReportWizard As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbSortMeters As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbDefaultSort As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' DefaultLookAndFeel sets the skin for every DevExpress control in the application that uses
    ''' default look settings. Changing its skin here affects other open forms too, not only this
    ''' one.
    ''' </summary>
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents medImages As System.Windows.Forms.ImageList
    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSaveGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbResetGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRefreshData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgRefresh As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' txtVendor and txtSafetyIns are ButtonEdits like txtAssignedTo, so the text can be typed
    ''' directly as well as filled from their button.
    ''' </summary>
    Friend WithEvents txtVendor As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtSafetyIns As DevExpress.XtraEditors.ButtonEdit
    ''' <summary>
    ''' When the editor is empty, DateEdit.EditValue is Nothing or DBNull and the DateTime property
    ''' returns DateTime.MinValue. Code must test for that rather than treat MinValue as a real
    ''' history date.
    ''' </summary>
    Friend WithEvents dateHistory As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem

#Region " Constants "
    '------------------------------------------------------------------------------
    ' Constants
    '------------------------------------------------------------------------------
    ''' <summary>Constant - *General Options - Locations List ID Number</summary>
    Private Const Gen_Location As Int16 = 10
    ''' <summary>Constant - *General Options - Classifications List ID Number</summary>
    Private Const Gen_Class As Int16 = 20

    ''' <summary>Constant - *Current Asset List - Accounts List ID Number</summary>
    Private Const Asset_Account As Int16 = 4008
    ''' <summary>Constant - *Current Asset List - Manufacturer List ID Number</summary>
    Private Const Asset_Maker As Int16 = 4010
    ''' <summary>Constant - *Current Asset List - Special List ID Number</summary>
    Private Const Asset_Special As Int16 = 4012
    ''' <summary>Constant - *Current Asset List - Building List ID Number</summary>
    Private Const Asset_Building As Int16 = 4014
    ''' <summary>Constant - *Current Asset List - Rooms List ID Number</summary>
    Private Const Asset_Room As Int16 = 4016
    ''' <summary>Constant - *Current Asset List - Ownership List ID Number</summary>
    Private Const Asset_Ownership As Int16 = 4017
    ''' <summary>Constant - *Current Asset List - User 1 List ID Number</summary>
    Private Const Asset_Use1 As Int16 = 4018
    ''' <summary>Constant - *Current Asset List - User 2 List ID Number</summary>
    Private Const Asset_Use2 As Int16 = 4020
    ''' <summary>Constant - *Current Asset List - User 3 List ID Number</summary>
    Private Const Asset_Use3 As Int16 = 4022
    ''' <summary>Constant - *Current Asset List - User 4 List ID Number</summary>
    Private Const Asset_Use4 As Int16 = 4024
    ''' <summary>Constant - *Current Asset List - User 5 List ID Number</summary>
    Private Const Asset_Use5 As Int16 = 4026
    ''' <summary>Constant - *Current Asset List - User 6 List ID Number</summary>
    Private Const Asset_Use6 As Int16 = 4028
    ''' <summary>Constant - *Current Asset List - User 7 List ID Number</summary>
    Private Const Asset_Use7 As Int16 = 4030
    ''' <summary>Constant - *Current Asset List - User 8 List ID Number</summary>
    Private Const Asset_Use8 As Int16 = 4032
    ''' <summary>Constant - *Current Asset List - User 9 List ID Number</summary>
    Private Const Asset_Use9 As Int16 = 4033
    ''' <summary>Constant - *Current Asset List - Lease Companies List ID Number</summary>
    Private Const Asset_LeaseCo As Int16 = 4034

    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies Group List ID Number</summary>
    Private Const Sub_Group As Int16 = 4036
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 1 List ID Number</summary>
    Private Const Sub_Use1 As Int16 = 4038
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 2 List ID Number</summary>
    Private Const Sub_Use2 As Int16 = 4040
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 3 List ID Number</summary>
    Private Const Sub_Use3 As Int16 = 4042
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 4 List ID Number</summary>
    Private Const Sub_Use4 As Int16 = 4044
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 5 List ID Number</summary>
    Private Const Sub_Use5 As Int16 = 4046
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 6 List ID Number</summary>
    Private Const Sub_Use6 As Int16 = 4048
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 7 List ID Number</summary>
    Private Const Sub_Use7 As Int16 = 4050
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 8 List ID Number</summary>
    Private Const Sub_Use8 As Int16 = 4052
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 9 List ID Number</summary>
    Private Const Sub_Use9 As Int16 = 5054
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies User Field 10 List ID Number</summary>
    Private Const Sub_Use10 As Int16 = 5056
    ''' <summary>Constant - *Sub Assemblies Functions Lists - Assemblies Group Name List ID Number</summary>
    Private Const Sub_Name As Int16 = 5058

    ''' <summary>Constant - *Trip Log Lists - Trip Purpose List ID Number</summary>
    Private Const Trip_Purpose As Int16 = 4060
    ''' <summary>Constant - *Trip Log Lists - Trip Destination List ID Number</summary>
    Private Const Trip_Design As Int16 = 4062
    ''' <summary>Constant - *Trip Log Lists - Trip Project List ID Number</summary>
    Private Const Trip_Project As Int16 = 4064
#End Region

#Region " Global Variables "
    '------------------------------------------------------------------------------
    ' Global Variables
    '------------------------------------------------------------------------------
    ''' <summary>Global - Holds the Asset ID number for the bookmark locater</summary>
    Private AssetGuid As Guid
    ''' <summary>Global - Holds the response if the dataset is being populated or not</summary>
    Private AddingAsset As Boolean
    ''' <summary>Global - Holds the response if the dataset is being populated or not</summary>
    Private AddingRecord As Boolean
    ''' <summary>Global - Holds the passed the Asset ID Copy now Unique ID of the Copy Asset</summary>
    Private AssetCopy() As String
    ''' <summary>Global - Holds the current registry program Key to read and write changes to</summary>
    Private regKey As String
#End Region

End Class
