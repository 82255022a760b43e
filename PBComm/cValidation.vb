''' <summary>Checks on a panel type name, which becomes a file name.</summary>
Public Class cValidation
    Private Shared ReadOnly NotInName As Char() = "\/:*?""<>|".ToCharArray()

    ''' <summary>True for a typed character that a panel type name may not hold.</summary>
    Public Shared Function InvalidKeyChar(ByVal e As KeyPressEventArgs) As Boolean
        Return Array.IndexOf(NotInName, e.KeyChar) >= 0
    End Function

    ''' <summary>The name trimmed, without the characters a file name may not hold, at most 20 characters.</summary>
    Public Shared Function ValidPanelTypeName(ByVal name As String) As String
        If name Is Nothing Then Return ""
        Dim s As New String(name.Where(Function(c) Array.IndexOf(NotInName, c) < 0 AndAlso Array.IndexOf(Path.GetInvalidFileNameChars(), c) < 0).ToArray())
        s = s.Trim()
        If s.Length > 20 Then s = s.Substring(0, 20).Trim()
        Return s
    End Function
End Class
