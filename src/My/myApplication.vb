Option Strict On
Option Explicit On


Namespace My

Partial Class MyApplication

    ' The splash is shown and timed in OnInitialize, before Startup, so its minimum is set here.
    Protected Overrides Function OnInitialize(commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
        ' Milliseconds: the splash stays at least 2 seconds even if startup finishes sooner.
        Me.MinimumSplashScreenDisplayTime = 2000
        Return MyBase.OnInitialize(commandLineArgs)
    End Function

    Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
        Dim temp1 As Double, temp2 As Double, temp3 As Double
        Call Global.ScEvaM2.Form1.call_getMixture2(temp1, temp3, temp2, 1, 1, 0, 1)
    End Sub

End Class
End Namespace
