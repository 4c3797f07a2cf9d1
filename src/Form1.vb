' Lets a user store a name and password, then check a typed pair against what was stored, using
' one shared Servicos instance for both buttons. Each handler refuses blank or whitespace-only
' fields with a message before calling the service. Any exception from the service is shown as a
' message box rather than escaping the handler.
Option Strict On

Public Class Form1
    Private servico As New Servicos()

    Private Sub btnArmazena_Click(sender As Object, e As EventArgs) Handles btnArmazena.Click

        If String.IsNullOrWhiteSpace(txtUsuario.Text) Then
            MessageBox.Show("Informe o nome do usuário")
            Exit Sub
        End If

        If String.IsNullOrWhiteSpace(txtSenha.Text) Then
            MessageBox.Show("Informe a senha")
            Exit Sub
        End If

        Try
            servico.ArmazenaUsuarioSenha(txtUsuario.Text, txtSenha.Text)

            MessageBox.Show("Usuário e senha armazenadas com sucesso no Registro")

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub btnVerifica_Click(sender As Object, e As EventArgs) Handles btnVerifica.Click

        If String.IsNullOrWhiteSpace(txtUsuario1.Text) Then
            MessageBox.Show("Informe o nome do usuário")
            Exit Sub
        End If

        If String.IsNullOrWhiteSpace(txtSenha1.Text) Then
            MessageBox.Show("Informe a senha")
            Exit Sub
        End If


        Try
            ' False covers both an unknown user and a wrong password, so the message cannot tell
            ' them apart.
            If servico.VerificaSenha(txtUsuario1.Text, txtSenha1.Text) Then
                MessageBox.Show("Usuário e Senha informados conferem...")
            Else
                MessageBox.Show("Usuário e/ou Senha informados NÃO conferem...")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
End Class
