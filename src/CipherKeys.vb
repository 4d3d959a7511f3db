''' <summary>
''' The key texts the ciphers use.
''' </summary>
Friend NotInheritable Class CipherKeys

   Friend Const Key As String = "u7Qe-Lk2m-Zr9x-Wb4c"

End Class
