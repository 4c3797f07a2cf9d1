''' <summary>
''' Saves a salted PBKDF2 (Rfc2898DeriveBytes) hash of a password as a registry value named after
''' the user under HKEY_CURRENT_USER\Software\SenhaTeste, and later checks a password against it.
''' The stored text is the salt in hex, a colon, then the hash in hex. Verification reads the salt
''' back out of that text and recomputes the hash with the same 10000 iterations and 32-byte length,
''' so both paths must keep these parameters in step.
''' </summary>
Public Class Servicos

    Public Sub ArmazenaUsuarioSenha(nomeUsuario As String, senhaTexto As String)
        Dim hash = GetHash(senhaTexto)

        My.Computer.Registry.SetValue(
            "HKEY_CURRENT_USER\Software\SenhaTeste", nomeUsuario, hash)
    End Sub

    Public Function VerificaSenha(nomeUsuario As String, senhaTexto As String) As Boolean
        Dim hashRegistro = Convert.ToString(
            My.Computer.Registry.GetValue(
                "HKEY_CURRENT_USER\Software\SenhaTeste", nomeUsuario, Nothing))

        ' A missing key or value comes back as Nothing, which Convert.ToString turns into an empty
        ' string, and a String compared with Nothing matches that empty string.
        If hashRegistro = Nothing Then 'não encontrou
            Return False
        ElseIf ConfereHash(senhaTexto, hashRegistro) Then 'senha confere
            Return True
        Else
            Return False
        End If

    End Function

    Public Function GetHash(texto As String) As String

        Try
            ' The upper bound 15 gives a 16-byte salt.
            Dim salt(15) As Byte
            Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
                rng.GetBytes(salt)
            End Using
            Return CalculaHash(texto, salt)
        Catch
            ' Any failure yields an empty string, which VerificaSenha then treats like a missing
            ' user.
            Return ""
        End Try

    End Function

    Private Function CalculaHash(texto As String, salt As Byte()) As String
        Using hasher As New System.Security.Cryptography.Rfc2898DeriveBytes(texto, salt, 10000)
            Dim hashBytes = hasher.GetBytes(32)
            ' With 16 salt bytes and 32 hash bytes this gives 32 uppercase hex characters, a colon
            ' and 64 more, 97 characters in all.
            Return Replace(BitConverter.ToString(salt), "-", "") & ":" & Replace(BitConverter.ToString(hashBytes), "-", "")
        End Using
    End Function

    Private Function ConfereHash(senhaTexto As String, hashRegistro As String) As Boolean
        Try
            Dim partes = hashRegistro.Split(":"c)
            If partes.Length <> 2 Then Return False
            ' Two hex characters make one byte, so a 32-character salt part gives 16 bytes.
            Dim salt(partes(0).Length \ 2 - 1) As Byte
            For i = 0 To salt.Length - 1
                salt(i) = Convert.ToByte(partes(0).Substring(i * 2, 2), 16)
            Next
            ' The salt hex is compared as well, since the whole recomputed text must equal the
            ' stored text.
            Return CalculaHash(senhaTexto, salt) = hashRegistro
        Catch
            ' Malformed hex makes Convert.ToByte throw, which counts as a mismatch.
            Return False
        End Try
    End Function

End Class
