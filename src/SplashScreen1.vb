''' <summary>
''' The start-up splash: the Cover bitmap, shown by My.Application while Form1 is created.
''' </summary>
Public NotInheritable Class SplashScreen1

End Class
