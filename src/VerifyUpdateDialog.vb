''' <summary>
''' Asks whether the mean and variance cells take the chosen distribution's values; its buttons
''' answer Yes or No.
''' </summary>
Public Class VerifyUpdateDialog

End Class
