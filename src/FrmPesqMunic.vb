Imports System.Data.OleDb

Public Class FrmPesqMunic

    ''' <summary>
    ''' KeyPreview is on, so this runs before the focused control's own KeyDown. Escape closes from
    ''' anywhere, and Enter picks the current row.
    ''' </summary>
    Private Sub FrmPesqMunic_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                BtnSelecionar_Click(sender, e)
        End Select
    End Sub

    Private Sub FrmPesqMunic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtPesquisa.Select() 'Seta o cursor no textbox
        TxtPesquisa.Text = "" 'Limpa o texbox
        ' The grid fills only if the connection opens. Otherwise it stays empty after Abre_Conexão's
        ' own error message.
        If Abre_Conexão() Then
            '########## INICIO DO COMANDO SQL ##########
            'Criando o objeto Comando
            Dim SqlComm As OleDbCommand
            SqlComm = CN.CreateCommand

            'Atribuindo o comando sql para ser executado no access
            SqlComm.CommandText = "Select * From Cidades"

            'Lendo o arquivo no Access
            Dim Sqlrd As OleDbDataReader
            Try
                Sqlrd = SqlComm.ExecuteReader()

                'Lendo o Sqlrd no Loop While
                While Sqlrd.Read()
                    '########## FIM DO COMANDO SQL ##########
                    '########## INICIO DO RESULTADO ##########
                    GridCidade.Rows.Add(Sqlrd("Nome"), Sqlrd("CodMunic"), Sqlrd("UF"))
                    '########## FIM DO RESULTADO ##########
                End While

                'Fechando os controles
                Sqlrd.Close()
                SqlComm.Dispose()

                'Fechando a conexao do banco
                CN.Close()
                ' CN is disposed after every query, so each search relies on Abre_Conexão to supply it
                ' again.
                CN.Dispose()
            Finally
                If CN.State = ConnectionState.Open Then CN.Close()
            End Try
        End If
    End Sub

    Private Sub BtnSelecionar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSelecionar.Click
        If GridCidade.CurrentRow IsNot Nothing Then
            ' The caller sets Tag to "Nasc" or "End". Any other value, or no current row, closes
            ' the form without copying anything.
            If Me.Tag = "Nasc" Then
                FrmCadFunc.TxtMunicNasc.Text = GridCidade.CurrentRow.Cells(0).Value
                FrmCadFunc.TxtCodMunicNasc.Text = GridCidade.CurrentRow.Cells(1).Value
                FrmCadFunc.TxtUfNasc.Text = GridCidade.CurrentRow.Cells(2).Value
            ElseIf Me.Tag = "End" Then
                FrmCadFunc.TxtMunicEnd.Text = GridCidade.CurrentRow.Cells(0).Value
                FrmCadFunc.TxtCodMunicEnd.Text = GridCidade.CurrentRow.Cells(1).Value
                FrmCadFunc.TxtUfEnd.Text = GridCidade.CurrentRow.Cells(2).Value
            End If
        End If

        Me.Close()

    End Sub

    Private Sub TxtPesquisa_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtPesquisa.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                BtnSelecionar_Click(sender, e)
        End Select
    End Sub

    Private Sub TxtPesquisa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPesquisa.TextChanged
        If Abre_Conexão() Then
            ' Cleared first so each keystroke replaces the results instead of appending to them.
            GridCidade.Rows.Clear()
            '########## INICIO DO COMANDO SQL ##########
            'Criando o objeto Comando
            Dim SqlComm As OleDbCommand
            SqlComm = CN.CreateCommand

            'Atribuindo o comando sql para ser executado no access
            SqlComm.CommandText = "Select * From Cidades WHERE Nome LIKE ?"
            ' OleDb binds "?" by position and ignores the name. The % on both sides matches the
            ' text anywhere in the name, and empty text lists every city.
            SqlComm.Parameters.AddWithValue("@Nome", "%" & TxtPesquisa.Text & "%")

            'Lendo o arquivo no Access
            Dim Sqlrd As OleDbDataReader
            Try
                Sqlrd = SqlComm.ExecuteReader()

                'Lendo o Sqlrd no Loop While
                While Sqlrd.Read()
                    '########## FIM DO COMANDO SQL ##########
                    '########## INICIO DO RESULTADO ##########
                    GridCidade.Rows.Add(Sqlrd("Nome"), Sqlrd("CodMunic"), Sqlrd("UF"))
                    '########## FIM DO RESULTADO ##########
                End While

                'Fechando os controles
                Sqlrd.Close()
                SqlComm.Dispose()

                'Fechando a conexao do banco
                CN.Close()
                CN.Dispose()
            Finally
                If CN.State = ConnectionState.Open Then CN.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a cell's content confirms the current row, just like the button.
    ''' </summary>
    Private Sub GridCidade_CellContentDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles GridCidade.CellContentDoubleClick
        BtnSelecionar_Click(sender, e)
    End Sub

    Private Sub BtnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Private Sub GridCidade_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridCidade.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                BtnSelecionar_Click(sender, e)
        End Select
    End Sub
End Class
