''' <summary>
''' Checks that UrlSafeCipher turns text into tokens free of + and / and back again, that it rejects
''' bad tokens and Nothing with three different exceptions, and that SymmetricCipher takes keys of
''' any length. Two instances made with useDefaultIV share an IV, so a second instance decrypts what
''' the first one encrypts when given the same key text.
''' </summary>
Public Class CipherTests

   <Fact>
   Public Sub TextsRoundTripThroughUrlSafeTokens()
      Dim seen As String = String.Empty
      For i As Integer = 1 To 40
         ' Non-ASCII text with a changing counter makes it likely that some of the 40 tokens hold
         ' the characters Base64 writes as + and /.
         Dim text As String = "Grüße " & i & " – 日本"
         Dim token As String = UrlSafeCipher.EncryptToUrlSafe(text)
         Assert.DoesNotContain("+", token)
         Assert.DoesNotContain("/", token)
         Assert.Equal(text, UrlSafeCipher.DecryptFromUrlSafe(token))
         seen &= token
      Next
      ' The tokens held what Base64 writes as + and /.
      Assert.Contains("$", seen)
      Assert.Contains("_", seen)
   End Sub

   <Fact>
   Public Sub WhatCannotBeCipheredIsRejected()
      Assert.Throws(Of FormatException)(Function() UrlSafeCipher.DecryptFromUrlSafe("not a token"))
      Assert.Throws(Of CryptographicException)(Function() UrlSafeCipher.DecryptFromUrlSafe("AAAAAAAAAAAAAAAAAAAAAA=="))
      ' No text is not handed back as its own token.
      Assert.Throws(Of ArgumentNullException)(Function() UrlSafeCipher.EncryptToUrlSafe(Nothing))
   End Sub

   <Fact>
   Public Sub AnyKeyLengthGivesALegalKey()
      ' Keys of 1 and 40 bytes both work, because Transform hashes the key text with SHA-256 and
      ' keeps only as many bytes as the provider's largest key takes.
      For Each key As String In New String() {"k", New String("x"c, 40)}
         Dim c As New SymmetricCipher(SymmetricCipher.CipherAlgorithm.TripleDES, True)
         c.GetKey().SetText(key)
         Dim sealed As CipherData = c.Encrypt(New CipherData("text"))
         Dim other As New SymmetricCipher(SymmetricCipher.CipherAlgorithm.TripleDES, True)
         Assert.Equal("text", other.Decrypt(sealed, New CipherData(key)).ToText())
      Next
   End Sub

End Class
