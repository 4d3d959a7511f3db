''' <summary>
''' Bytes for SymmetricCipher, set and read as UTF-8 text or as Base64.
''' </summary>
Friend NotInheritable Class CipherData

   ''' <summary>
   ''' Holds the bytes that SymmetricCipher reads through GetBytes and returns through the Friend
   ''' constructor. Ciphertext should use the Base64 pair, since its bytes need not be valid UTF-8.
   ''' </summary>
   Private m_Bytes As Byte() = New Byte() {}

   Public Sub New()
   End Sub

   Public Sub New(ByVal text As String)
      SetText(text)
   End Sub

   Friend Sub New(ByVal bytes As Byte())
      ' Keeps the caller's array itself, so later changes to it show here.
      m_Bytes = bytes
   End Sub

   Friend Function GetBytes() As Byte()
      Return m_Bytes
   End Function

   Public Sub SetText(ByVal text As String)
      m_Bytes = System.Text.Encoding.UTF8.GetBytes(text)
   End Sub

   Public Function ToText() As String
      Return System.Text.Encoding.UTF8.GetString(m_Bytes)
   End Function

   Public Sub SetBase64(ByVal base64 As String)
      ' Malformed Base64 throws before assignment, leaving the old bytes.
      m_Bytes = Convert.FromBase64String(base64)
   End Sub

   Public Function ToBase64() As String
      Return Convert.ToBase64String(m_Bytes)
   End Function

End Class
