''' <summary>The catalog option picker of a part (issue [catalog]).</summary>
Public Class cCatalogReader
    Public Shared Sub WriteOptionToTempFile(ByVal options As String, ByVal file As String)
        Throw New NotImplementedException("[catalog]")
    End Sub

    Public Shared Sub GetCatalogReader(ByVal catalogCode As String, ByVal partNumber As String, ByVal fileX As String, ByVal fileY As String, ByVal insideProjectSpec As Boolean)
        Throw New NotImplementedException("[catalog]")
    End Sub
End Class

''' <summary>The price line of a part with its options (issue [catalog]).</summary>
Public Class cPriceLine
    Public Shared Sub OptionsPassIntoPriceLineInfo(ByVal options As String, ByVal count As Integer)
        Throw New NotImplementedException("[catalog]")
    End Sub

    Public Shared Sub PriceLineInfo(ByVal partNumber As String, ByVal catalogCode As String, ByVal options As String, ByVal insideProjectSpec As Boolean)
        Throw New NotImplementedException("[catalog]")
    End Sub

    Public Shared Function getPL() As cPriceLineInfoStructure.PriceLine
        Throw New NotImplementedException("[catalog]")
    End Function
End Class
