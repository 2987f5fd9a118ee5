' Stand-in for the program's hidden-string store, which can't be had here.
' Every accessor the files call gives, for id n, the opaque token "[n]" (the form BaseHeading.Sending.vb
' already uses for the same ids): the same token for the same id under every accessor. It decodes
' nothing and holds no text of the program.

Namespace Global.EkhaPjxnrwHw1AiFpD
    Friend NotInheritable Class e3aLCBooWkky1N2Qq5
        Friend Shared Function hG7HNrQGqT(id As Integer) As String
            Return GalriRo.StringTable.GetString(id)
        End Function
    End Class
End Namespace

Friend NotInheritable Class StringTable
    Friend Shared Function GetString(id As Integer) As String
        Return "[" & id.ToString() & "]"
    End Function

    Friend Shared Function GetText(id As Integer) As String
        Return GetString(id)
    End Function

    Friend NotInheritable Class Decoder
        Friend Shared Function GetString(id As Integer) As String
            Return StringTable.GetString(id)
        End Function
    End Class

    Friend NotInheritable Class Store
        Friend Shared Function GetText(id As Integer) As String
            Return StringTable.GetString(id)
        End Function
    End Class
End Class

Namespace Protection
    Friend NotInheritable Class StringTable
        Friend Shared Function GetString(id As Integer) As String
            Return GalriRo.StringTable.GetString(id)
        End Function
    End Class
End Namespace
