''' <summary>
''' Edits the mail settings kept in the ConfigMail table. On load, the text boxes are filled from
''' the first row read. Saving writes every box back with one UPDATE and closes the form if it
''' succeeds. Both paths use the shared connection CN and act only when Abre_Conexão returns True.
''' </summary>
Public Class ConfigMail

    Private Sub ConfigMail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter becomes Tab, so it moves focus to the next field, and F5 saves the same way as the
        ' button.
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{Tab}")
        If e.KeyCode = Keys.F5 Then Call BtnGravar_Click(sender, e)
    End Sub

    Private Sub ConfigMail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Abre_Conexão() = True Then
            Dim CMD As OleDb.OleDbCommand = CN.CreateCommand
            CMD.CommandText = "SELECT * FROM ConfigMail"
            Dim DR As OleDb.OleDbDataReader = CMD.ExecuteReader
            ' Only the first row is read. With no rows, the boxes keep their design-time text.
            DR.Read()
            If DR.HasRows Then
                ' A null column is shown blank.
                TxtCC.Text = DR("CC") & ""
                TxtCCO.Text = DR("CCO") & ""
                TxtDestinatario.Text = DR("Destinatario") & ""
                TxtMensagem.Text = DR("Mensagem") & ""
                TxtRemetente.Text = DR("Rementente") & ""
                TxtSenha.Text = DR("Senha") & ""
                TxtSmtp.Text = DR("SMTP") & ""
                ' A null port is shown as 587.
                TxtPorta.Text = IIf(IsDBNull(DR("Porta")) = True, "587", DR("Porta"))
            End If
            DR.Close()
            CN.Close()
            CN.Dispose()
            CMD.Dispose()
        End If
    End Sub

    Private Sub BtnGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravar.Click
        If Abre_Conexão() = True Then
            Try
                Dim CMD As OleDb.OleDbCommand = CN.CreateCommand
                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' must stay in this column order. With no WHERE clause, the values go to every
                ' row.
                CMD.CommandText = "UPDATE ConfigMail Set CC = ?, CCO = ?, Destinatario = ?, Mensagem = ?, Rementente = ?, Senha = ?, SMTP = ?, Porta = ?"
                CMD.Parameters.AddWithValue("@CC", TxtCC.Text)
                CMD.Parameters.AddWithValue("@CCO", TxtCCO.Text)
                CMD.Parameters.AddWithValue("@Destinatario", TxtDestinatario.Text)
                CMD.Parameters.AddWithValue("@Mensagem", TxtMensagem.Text)
                CMD.Parameters.AddWithValue("@Rementente", TxtRemetente.Text)
                CMD.Parameters.AddWithValue("@Senha", TxtSenha.Text)
                CMD.Parameters.AddWithValue("@SMTP", TxtSmtp.Text)
                CMD.Parameters.AddWithValue("@Porta", TxtPorta.Text)
                CMD.ExecuteNonQuery()
                ' The form closes only after the update succeeds. On an error the message is shown
                ' and the edits stay on screen.
                Close()
            Catch ex As Exception
                MessageBox.Show("Ocorreu um erro: " + ex.ToString, "Módulo Admissão RalviZa", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Finally
                If CN.State = ConnectionState.Open Then CN.Close()
            End Try
        End If
    End Sub
End Class
