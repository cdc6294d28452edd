' Stand-in for the obfuscator's runtime that src/Resources.Designer.vb calls.
' It decodes no hidden string: each stays blank.
Namespace ObfuscatorRuntime
    Friend Class Startup
        ' Nothing to set up.
        Friend Shared Sub Initialize()
        End Sub
    End Class

    Friend Class HiddenStrings
        Friend Shared Function GetString(ByVal index As Integer) As String
            Return ""
        End Function
    End Class
End Namespace
