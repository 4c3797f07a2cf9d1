''' <summary>
''' Tests that passwords stored with ArmazenaUsuarioSenha let VerificaSenha accept only the matching
''' password, that storing again replaces the old one, and that unknown names fail. Each test takes
''' a fresh name from NomeUnico, so entries never collide across tests or runs. GetHash is checked
''' for a hex salt:hash shape with a new salt on each call. Malformed values are written straight
''' under Chave and must fail verification.
''' </summary>
Public Class ServicosTests
    Private Const Chave = "HKEY_CURRENT_USER\Software\SenhaTeste"
    Private ReadOnly servico As New Servicos()

    Private Shared Function NomeUnico() As String
        ' The "N" format gives 32 hex digits with no hyphens.
        Return "teste-" & Guid.NewGuid().ToString("N")
    End Function

    <Fact>
    Public Sub ArmazenaEVerificaDoisUsuarios()
        Dim ana = NomeUnico(), bruno = NomeUnico()
        servico.ArmazenaUsuarioSenha(ana, "senha da Ana")
        servico.ArmazenaUsuarioSenha(bruno, "senha do Bruno")

        Assert.True(servico.VerificaSenha(ana, "senha da Ana"))
        Assert.True(servico.VerificaSenha(bruno, "senha do Bruno"))
        ' Ana's name with Bruno's password must fail.
        Assert.False(servico.VerificaSenha(ana, "senha do Bruno"))
        Assert.False(servico.VerificaSenha(bruno, "errada"))
    End Sub

    <Fact>
    Public Sub UsuarioDesconhecidoNaoConfere()
        Assert.False(servico.VerificaSenha(NomeUnico(), "qualquer"))
    End Sub

    <Fact>
    Public Sub ArmazenarDeNovoSubstituiASenha()
        Dim nome = NomeUnico()
        servico.ArmazenaUsuarioSenha(nome, "antiga")
        servico.ArmazenaUsuarioSenha(nome, "nova")

        Assert.True(servico.VerificaSenha(nome, "nova"))
        Assert.False(servico.VerificaSenha(nome, "antiga"))
    End Sub

    <Fact>
    Public Sub GetHashTemSaltNovoNoFormatoSaltHash()
        Dim primeiro = servico.GetHash("mesma")
        Dim segundo = servico.GetHash("mesma")

        ' The pattern expects 32 uppercase hex digits, a colon, then 64.
        Assert.Matches("^[0-9A-F]{32}:[0-9A-F]{64}$", primeiro)
        ' Only the salt parts are compared, so the same input must still get a different salt on
        ' each call.
        Assert.NotEqual(primeiro.Substring(0, 32), segundo.Substring(0, 32))
    End Sub

    <Theory>
    <InlineData("semdoispontos")>
    <InlineData("ZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZZ:00")>
    Public Sub ValorForaDoFormatoNaoConfere(valor As String)
        Dim nome = NomeUnico()
        My.Computer.Registry.SetValue(Chave, nome, valor)

        Assert.False(servico.VerificaSenha(nome, "qualquer"))
    End Sub
End Class
