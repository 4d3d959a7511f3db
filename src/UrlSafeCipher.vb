Public NotInheritable Class UrlSafeCipher

    Friend Shared Function EncryptToUrlSafe(ByVal e As String) As String
        Dim m As String = String.Empty
        Dim algorithm As SymmetricCipher.CipherAlgorithm = SymmetricCipher.CipherAlgorithm.TripleDES
        Dim by As New SymmetricCipher(algorithm, True)

        Try
            by.GetKey().SetText(CipherKeys.Key)

            Dim f As CipherData = by.Encrypt(New CipherData(e))

            e = f.ToBase64()
            e = e.Replace("+"c, "$"c)
            e = e.Replace("/"c, "_"c)

        Catch ex As Exception
            Throw
        Finally
            algorithm = Nothing
            by = Nothing
        End Try

        Return e
    End Function

    Friend Shared Function DecryptFromUrlSafe(ByVal e As String) As String

        Dim by As New SymmetricCipher(SymmetricCipher.CipherAlgorithm.TripleDES, True)
        Dim u As New CipherData(CipherKeys.Key)
        Dim m As CipherData = Nothing

        Try
            Dim t As New CipherData()

            e = e.Replace("$"c, "+"c)
            e = e.Replace("_"c, "/"c)
            t.SetBase64(e)
            m = by.Decrypt(t, u)

        Catch ex As Exception
            Throw
        Finally
            u = Nothing
            by = Nothing
        End Try

        Return m.ToText()
    End Function

End Class
