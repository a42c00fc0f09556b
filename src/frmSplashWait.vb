' When the form loads, it configures LoadingCircle1 with radii of 30 and 25, twelve spokes of
' thickness 7 and rotation speed 100, then activates it.
Partial Public NotInheritable Class frmSplashWait

    Private Sub frmSplashWait_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadingCircle1.OuterCircleRadius = 30
        LoadingCircle1.InnerCircleRadius = 25
        LoadingCircle1.SpokeThickness = 7
        LoadingCircle1.NumberSpoke = 12
        LoadingCircle1.RotationSpeed = 100
        LoadingCircle1.Active = True
    End Sub
End Class
