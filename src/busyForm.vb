''' <summary>
''' Declares the BusyForm class, adding no members or behaviour of its own here.
''' </summary>
Public Class BusyForm

End Class
