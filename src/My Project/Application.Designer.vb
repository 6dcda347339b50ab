Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            ' The larger program signs the user in and sets the rights; run on its own, the module
            ' grants them.
            MCGlobals.AllowAdd = True
            MCGlobals.AllowUpdate = True
            MCGlobals.AllowDelete = True
            Me.MainForm = Global.JaltaVan.frmMainAssets
        End Sub
    End Class
End Namespace
