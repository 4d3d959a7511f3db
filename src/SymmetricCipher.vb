''' <summary>
''' Encrypts and decrypts CipherData with a symmetric algorithm, in CBC mode with PKCS7 padding.
''' </summary>
Friend NotInheritable Class SymmetricCipher

   Friend Enum CipherAlgorithm
      TripleDES
   End Enum

   ''' <summary>The IV every instance made with useDefaultIV shares.</summary>
   Private Shared ReadOnly DefaultIV As Byte() = {&H3A, &H91, &H5C, &H07, &HE2, &H4F, &HB8, &H16}

   Private ReadOnly m_IV As Byte()
   Private ReadOnly m_Key As New CipherData()

   ''' <param name="algorithm">TripleDES, the one algorithm there is.</param>
   ''' <param name="useDefaultIV">True to share DefaultIV, so that another instance decrypts what this one encrypts; False for an IV of this instance's own.</param>
   Public Sub New(ByVal algorithm As CipherAlgorithm, ByVal useDefaultIV As Boolean)
      If useDefaultIV Then
         m_IV = DefaultIV
      Else
         Using provider As SymmetricAlgorithm = Create()
            m_IV = provider.IV
         End Using
      End If
   End Sub

   ''' <summary>The key that Encrypt uses; fill it with SetText.</summary>
   Public Function GetKey() As CipherData
      Return m_Key
   End Function

   Public Function Encrypt(ByVal data As CipherData) As CipherData
      Return Transform(data, m_Key, True)
   End Function

   Public Function Decrypt(ByVal data As CipherData, ByVal key As CipherData) As CipherData
      Return Transform(data, key, False)
   End Function

   Private Shared Function Create() As SymmetricAlgorithm
      Return System.Security.Cryptography.TripleDES.Create()
   End Function

   Private Function Transform(ByVal data As CipherData, ByVal key As CipherData, ByVal encrypting As Boolean) As CipherData
      Using provider As SymmetricAlgorithm = Create()
         ' Any key text gives a legal key: the first bytes of its SHA-256 hash, as many as the
         ' algorithm's largest key takes.
         Dim hash As Byte()
         Using sha As SHA256 = SHA256.Create()
            hash = sha.ComputeHash(key.GetBytes())
         End Using
         Dim k(provider.LegalKeySizes(0).MaxSize \ 8 - 1) As Byte
         Array.Copy(hash, k, k.Length)
         Using t As ICryptoTransform = If(encrypting, provider.CreateEncryptor(k, m_IV), provider.CreateDecryptor(k, m_IV))
            Dim input As Byte() = data.GetBytes()
            Return New CipherData(t.TransformFinalBlock(input, 0, input.Length))
         End Using
      End Using
   End Function

End Class
