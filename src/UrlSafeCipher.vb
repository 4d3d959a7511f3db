''' <summary>
''' Encrypts text with Triple DES under the shared CipherKeys.Key and reshapes the Base64 output
''' into a URL-friendly token, then reverses the process. The decryptor undoes the encryptor's
''' character swaps before Base64 decoding, so both must keep the same key and mapping.
''' </summary>
Public NotInheritable Class UrlSafeCipher

    Friend Shared Function EncryptToUrlSafe(ByVal text As String) As String
        Dim algorithm As SymmetricCipher.CipherAlgorithm = SymmetricCipher.CipherAlgorithm.TripleDES
        Dim cipher As New SymmetricCipher(algorithm, True)

        Try
            cipher.GetKey().SetText(CipherKeys.Key)

            Dim encrypted As CipherData = cipher.Encrypt(New CipherData(text))

            text = encrypted.ToBase64()
            ' Swaps Base64's "+" and "/" for "$" and "_" so the token can sit in a URL, while "="
            ' padding is left unchanged.
            text = text.Replace("+"c, "$"c)
            text = text.Replace("/"c, "_"c)

        Catch ex As Exception
            Throw
        Finally
            algorithm = Nothing
            cipher = Nothing
        End Try

        Return text
    End Function

    Friend Shared Function DecryptFromUrlSafe(ByVal token As String) As String

        Dim cipher As New SymmetricCipher(SymmetricCipher.CipherAlgorithm.TripleDES, True)
        Dim key As New CipherData(CipherKeys.Key)
        Dim decrypted As CipherData = Nothing

        Try
            Dim data As New CipherData()

            ' Restores "+" and "/" before decoding, because "$" and "_" are not valid Base64.
            token = token.Replace("$"c, "+"c)
            token = token.Replace("_"c, "/"c)
            data.SetBase64(token)
            decrypted = cipher.Decrypt(data, key)

        Catch ex As Exception
            Throw
        Finally
            key = Nothing
            cipher = Nothing
        End Try

        Return decrypted.ToText()
    End Function

End Class
