''' <summary>
''' Distribution codes shared with bridge2, in the order of the names in
''' DistributionDialog.parseParameters.
''' </summary>
Public Enum distributionid
    Normal = 1
    LogNormal
    Uniform
    Exponential
    Rayleigh
    Weibull
    Beta
    Gamma
    Empirical
End Enum

Public Class TypeCode

    ''' <summary>
    ''' The code of a distribution name such as "Gamma", as bridge2 expects it.
    ''' </summary>
    Public Shared Function getIdentifier(ByVal name As String) As Integer
        Return [Enum].Parse(GetType(distributionid), name)
    End Function

End Class
