''' <summary>The splash form shown while the asset module loads.</summary>
Public Class SplashScreen1
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    Public Sub New()
        Size = New Size(320, 90)
        BackColor = Color.White
        Controls.Add(New Label With {.Text = "Assets" & vbCrLf & "Loading...", .Dock = DockStyle.Fill,
                                     .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Arial", 12)})
    End Sub
End Class
