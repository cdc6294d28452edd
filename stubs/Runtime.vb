' Stand-in for the obfuscator's runtime that src/Resources.Designer.vb calls.
' It decodes no hidden string: each stays blank.
Namespace LoIpYUvrHvtibbNCTP
    Friend Class JAZJOILdxHAva2EamN
        ' Nothing to set up.
        Friend Shared Sub kLjw4iIsCLsZtxc4lksN0j()
        End Sub
    End Class
End Namespace

Namespace hlJsiZD8muNNR6Lye0
    Friend Class uv14W2K968x9E3rKEX
        Friend Shared Function INIbIBo8Q8(ByVal index As Integer) As String
            Return ""
        End Function
    End Class
End Namespace
