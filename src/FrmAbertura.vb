' Lists the employees in the Func table in a check-box grid and exports the checked ones as a
' semicolon-separated text file. The user can also add, edit or delete employees through
' FrmCadFunc and direct SQL, and mail the exported file with settings read from the ConfigMail
' table. Carrega_Grid_Func fills the grid, and Sl_Gera_Arq_txt reads the checked IDs from hidden
' column 1 and writes the file. BtnEmail_Click attaches whatever path TxtCaminho holds, so the
' export must run before mailing. Each database step first calls Abre_Conexão and then closes the
' shared CN connection itself.
Imports System.Data.OleDb
Imports System.IO
Imports System.Net.Mail
Public Class FrmAbertura
    ''' <summary>
    ''' Full path of the last file the export wrote. It is copied back into TxtCaminho after a
    ''' successful run, which is how BtnEmail_Click finds the attachment.
    ''' </summary>
    Dim NomeArquivo As String

    ''' <summary>
    ''' Maps keys to the buttons: Esc exits, F2 edits, F3 deletes, F7 adds and F5 exports. The
    ''' KeyEventArgs is passed on as the handlers' EventArgs, and none of those handlers reads it.
    ''' Mailing and mail settings have no key.
    ''' </summary>
    Private Sub FrmAbertura_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Call BtnExit_Click(sender, e)
            Case Keys.F2
                Call BtnChange_Click(sender, e)
            Case Keys.F3
                Call BtnExcluir_Click(sender, e)
            Case Keys.F7
                Call BtnNew_Click(sender, e)
            Case Keys.F5
                Call BtnGerar_Click(sender, e)
        End Select
    End Sub

    Private Sub FrmAbertura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default ends in a backslash. The export appends its own separator, so a first run
        ' without choosing a folder builds a path with a doubled backslash, e.g. "C:\App\" plus
        ' "\" and the fixed file name.
        TxtCaminho.Text = Application.StartupPath & "\"
        ToolTip1.SetToolTip(BtnLocalArq, "Localização do arquivo")
        ToolTip1.SetToolTip(BtnConfigMail, "Configuração de envio de e-mail")
        ' The grid is filled once at load and again after every add, edit or delete.
        Call Carrega_Grid_Func()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from Func. Cell order is fixed: 0 check box, 1 hidden ID, 2 name, 3
    ''' admission date. Other methods read Cells(0) and Cells(1) by index. If Abre_Conexão returns
    ''' False the grid stays empty after Abre_Conexão's own error message.
    ''' </summary>
    Private Sub Carrega_Grid_Func()
        ' Cleared first so that each reload replaces the rows instead of appending to them.
        GridFunc.Rows.Clear()
        If Abre_Conexão() Then
            Dim cmd As OleDbCommand
            cmd = CN.CreateCommand()
            ' Only the three display columns are loaded here; the export reads the full rows again
            ' by ID.
            cmd.CommandText = "Select Id_Func, NomeFunc, DataAdmissao From Func"
            Dim DR1 As OleDbDataReader
            DR1 = cmd.ExecuteReader()
            Do While (DR1.Read())
                ' The data reader's name lookup falls back to a case-insensitive match, so
                ' "ID_Func" finds the selected "Id_Func" column. False starts every row unchecked.
                GridFunc.Rows.Add(False, DR1("ID_Func"), DR1("NomeFunc"), DR1("DataAdmissao"))
            Loop
            ' The connection is closed and disposed here; every later method calls Abre_Conexão
            ' again before using CN.
            CN.Close()
            CN.Dispose()
            cmd.Dispose()
            DR1.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes one line per checked employee to ADMISSOES_RALVIZA.txt in the chosen folder, fields
    ''' separated by ";". The order of the writes below is the file layout; inserting or moving a
    ''' field shifts every later column.
    ''' </summary>
    Private Sub Sl_Gera_Arq_txt()
        ' Declared outside the Try so the Finally block can reach it whichever path ran. It stays
        ' Nothing when no file was opened.
        Dim ArquivoGera As StreamWriter = Nothing
        Try
            Dim Condição As String
            Dim Contador As Integer
            Dim cmd As OleDbCommand
            Dim DR1 As OleDbDataReader
            ' Collects the checked IDs in grid order, one per "?" placeholder in Condição. OleDb
            ' binds parameters by position, so both lists must grow together.
            Dim Parametros As New List(Of Object)
            ' Condição still empty after the loop means no row was checked.
            Condição = ""
            ' An empty path stops the export before any file or connection is touched.
            If TxtCaminho.Text = "" Then
                MsgBox("Caminho não pode ser nulo!", MsgBoxStyle.Critical, "Módulo Admissão RalviZa")
                TxtCaminho.Select()

            Else
                ' After each run TxtCaminho is left holding the full file name. This strips the
                ' name so the text is a folder again, e.g. "C:\Saida\ADMISSOES_RALVIZA.txt"
                ' becomes "C:\Saida". The match is case-sensitive.
                TxtCaminho.Text = Replace(TxtCaminho.Text, "\ADMISSOES_RALVIZA.txt", "")
                ' Worked example: with rows 0 and 2 checked and IDs 7 and 9, Condição ends as
                ' "?,?" and Parametros as {7, 9}.
                For Contador = 0 To GridFunc.RowCount - 1
                    If GridFunc.Rows.Item(Contador).Cells(0).Value = True Then
                        'Novo registro
                        If Condição = "" Then
                            Condição = "?"
                        Else
                            Condição = Condição & ",?"
                        End If
                        ' Cells(1) is the hidden ID column filled by Carrega_Grid_Func.
                        Parametros.Add(GridFunc.Rows.Item(Contador).Cells(1).Value)

                    End If
                Next
                ' A file is created only when at least one row is checked.
                If Condição <> "" Then
                    ' Folder "C:\Saida" gives "C:\Saida\" plus the fixed file name. With the
                    ' startup default "C:\App\", the doubled backslash is still matched by the
                    ' Replace above, so the next run gets "C:\App\" back.
                    NomeArquivo = TxtCaminho.Text & "\ADMISSOES_RALVIZA.txt"
                    ' StreamWriter(path) creates the file, or overwrites an existing one, and
                    ' writes UTF-8 text.
                    ArquivoGera = New StreamWriter(NomeArquivo)

                    ' If the connection fails, the Else message below runs and the file just
                    ' created stays empty.
                    If Abre_Conexão() Then
                        cmd = CN.CreateCommand()
                        ' Only placeholders are concatenated into the SQL; the IDs themselves
                        ' travel as parameters. There is no ORDER BY, so line order follows the
                        ' query, not the grid.
                        cmd.CommandText = "SELECT * FROM Func WHERE ID_Func IN(" & Condição & ")"
                        For Each Valor As Object In Parametros
                            ' OleDb ignores the "?" name and binds each value to the next
                            ' placeholder in order.
                            cmd.Parameters.AddWithValue("?", Valor)
                        Next
                        DR1 = cmd.ExecuteReader()
                        ' Each record becomes one line. Every field is followed by ";" except the
                        ' last, NumCartaoPonto. Concatenating with & turns a null column into an
                        ' empty field, and dates are converted to text with the current culture's
                        ' format.
                        Do While (DR1.Read())
                            'nome
                            ArquivoGera.Write(DR1("NomeFunc") & ";")
                            'sexo
                            ArquivoGera.Write(DR1("Sexo") & ";")

                            'CPF
                            If DR1("Cpf") = "   .   .   -" Then
                                ' A CPF stored as the bare input mask, only spaces and separators
                                ' with no digits, is written as underscores in the same shape.
                                ArquivoGera.Write("___.___.___-__" & ";")
                            Else
                                ArquivoGera.Write(DR1("Cpf") & ";")
                            End If

                            'PIS
                            ArquivoGera.Write(DR1("PIS") & ";")

                            'RG
                            ArquivoGera.Write(DR1("RG") & ";")

                            'Orgao Rg
                            ArquivoGera.Write(DR1("OrgaoRG") & ";")

                            'data rg
                            ArquivoGera.Write(DR1("DataRg") & ";")

                            'estado civil
                            ArquivoGera.Write(DR1("EstadoCivil") & ";")

                            'raça
                            ArquivoGera.Write(DR1("Raca") & ";")

                            'Grau de instrucao
                            ArquivoGera.Write(DR1("GrauInstrucao") & ";")

                            'Ctps
                            ArquivoGera.Write(DR1("Ctps") & ";")

                            'serie Ctps
                            ArquivoGera.Write(DR1("SerieCtps") & ";")

                            'Uf Ctps
                            ArquivoGera.Write(DR1("UfCtps") & ";")

                            'RegOrgaoClasse
                            ArquivoGera.Write(DR1("RegOrgaoClasse") & ";")

                            'Orgao de Classe
                            ArquivoGera.Write(DR1("OrgaoClasse") & ";")

                            'data Orgao Classe
                            ArquivoGera.Write(DR1("DataOrgaoClasse") & ";")

                            'CNH
                            ArquivoGera.Write(DR1("CNH") & ";")

                            'Orgao CNH
                            ArquivoGera.Write(DR1("OrgaoCNH") & ";")

                            'data CNH
                            ArquivoGera.Write(DR1("DataCNH") & ";")

                            'data Nasc
                            ArquivoGera.Write(DR1("DataNasc") & ";")

                            'Municipio Nasc
                            ArquivoGera.Write(DR1("MunicNasc") & ";")

                            'Cod Municipio Nasc
                            ArquivoGera.Write(DR1("CodMunicNasc") & ";")

                            'Uf Nasc
                            ArquivoGera.Write(DR1("UfNasc") & ";")

                            'Pais Nasc
                            ArquivoGera.Write(DR1("PaisNasc") & ";")

                            'Nacionalidade
                            ArquivoGera.Write(DR1("Nacionalidade") & ";")

                            'Nome Pai
                            ArquivoGera.Write(DR1("NomePai") & ";")

                            'Nome Mae
                            ArquivoGera.Write(DR1("NomeMae") & ";")

                            'NumRegEstranger
                            ArquivoGera.Write(DR1("NumRegEstranger") & ";")

                            'OrgaoEstranger
                            ArquivoGera.Write(DR1("OrgaoEstranger") & ";")

                            'DataExpEstranger
                            ArquivoGera.Write(DR1("DataExpEstranger") & ";")

                            'DataChegada
                            ArquivoGera.Write(DR1("DataChegada") & ";")

                            'Naturalizado
                            ArquivoGera.Write(DR1("Naturalizado") & ";")

                            'DataNaturalizacao
                            ArquivoGera.Write(DR1("DataNaturalizacao") & ";")

                            'CasadoBrasileiro
                            ArquivoGera.Write(DR1("CasadoBrasileiro") & ";")

                            'FilhosBrasileiros
                            ArquivoGera.Write(DR1("FilhosBrasileiros") & ";")

                            'TipoLogradouro
                            ArquivoGera.Write(DR1("TipoLogradouro") & ";")

                            'Endereco
                            ArquivoGera.Write(DR1("Endereco") & ";")

                            'NumEnd
                            ArquivoGera.Write(DR1("NumEnd") & ";")

                            'Cep
                            ArquivoGera.Write(DR1("Cep") & ";")

                            'Complemento
                            ArquivoGera.Write(DR1("Complemento") & ";")

                            'Bairro
                            ArquivoGera.Write(DR1("Bairro") & ";")

                            'MunicEnd
                            ArquivoGera.Write(DR1("MunicEnd") & ";")

                            'CodMunicEnd
                            ArquivoGera.Write(DR1("CodMunicEnd") & ";")

                            'UfEnd
                            ArquivoGera.Write(DR1("UfEnd") & ";")

                            'DefFisica
                            ArquivoGera.Write(DR1("DefFisica") & ";")

                            'DefVisual
                            ArquivoGera.Write(DR1("DefVisual") & ";")

                            'DefAuditiva
                            ArquivoGera.Write(DR1("DefAuditiva") & ";")

                            'DefMental
                            ArquivoGera.Write(DR1("DefMental") & ";")

                            'DefIntelectual
                            ArquivoGera.Write(DR1("DefIntelectual") & ";")

                            'Reabilitado
                            ArquivoGera.Write(DR1("Reabilitado") & ";")

                            'Fone
                            ArquivoGera.Write(DR1("Fone") & ";")

                            'Celular
                            ArquivoGera.Write(DR1("Celular") & ";")

                            'Email
                            ArquivoGera.Write(DR1("Email") & ";")

                            'DataAdmissao
                            ArquivoGera.Write(DR1("DataAdmissao") & ";")

                            'UfIdent
                            ArquivoGera.Write(DR1("UfIdent") & ";")

                            'TituloEleit
                            ArquivoGera.Write(DR1("TituloEleit") & ";")

                            'ZonaEleit
                            ArquivoGera.Write(DR1("ZonaEleit") & ";")

                            'SecaoEleit
                            ArquivoGera.Write(DR1("SecaoEleit") & ";")

                            'Reservista
                            ArquivoGera.Write(DR1("Reservista") & ";")

                            'Salario
                            ArquivoGera.Write(DR1("Salario") & ";")

                            'Tipo de sal
                            ArquivoGera.Write(DR1("TipoSal") & ";")

                            'Categoria
                            ArquivoGera.Write(DR1("Categoria") & ";")

                            'DataCtps
                            ArquivoGera.Write(DR1("DataCtps") & ";")

                            'Dependente1_Nome
                            ArquivoGera.Write(DR1("Dependente1_Nome") & ";")

                            'Dependente1_CPF
                            If DR1("Dependente1_CPF") = "   .   .   -" Then
                                ' Same empty-mask substitution as the employee CPF, applied to the
                                ' first dependent.
                                ArquivoGera.Write("___.___.___-__" & ";")
                            Else
                                ArquivoGera.Write(DR1("Dependente1_CPF") & ";")
                            End If

                            'dependente1_Sexo
                            ArquivoGera.Write(DR1("dependente1_Sexo") & ";")

                            'Dependente1_Parentesco
                            ArquivoGera.Write(DR1("Dependente1_Parentesco") & ";")

                            'Dependente1_Cartorio
                            ArquivoGera.Write(DR1("Dependente1_Cartorio") & ";")

                            'Dependente1_Livro
                            ArquivoGera.Write(DR1("Dependente1_Livro") & ";")

                            'Dependente1_Folha
                            ArquivoGera.Write(DR1("Dependente1_Folha") & ";")

                            'Dependente1_Matricula
                            ArquivoGera.Write(DR1("Dependente1_Matricula") & ";")

                            'Dependente1_LocalNasc
                            ArquivoGera.Write(DR1("Dependente1_LocalNasc") & ";")

                            'Dependente1_UfNasc
                            ArquivoGera.Write(DR1("Dependente1_UfNasc") & ";")

                            'Dependente1_Nascim
                            ArquivoGera.Write(DR1("Dependente1_Nascim") & ";")

                            'Dependente2_Nome
                            ArquivoGera.Write(DR1("Dependente2_Nome") & ";")

                            'Dependente2_CPF
                            If DR1("Dependente2_CPF") = "   .   .   -" Then
                                ' Same empty-mask substitution, applied to the second dependent's
                                ' CPF.
                                ArquivoGera.Write("___.___.___-__" & ";")
                            Else
                                ArquivoGera.Write(DR1("Dependente2_CPF") & ";")
                            End If

                            'dependente2_Sexo
                            ArquivoGera.Write(DR1("Dependente2_Sexo") & ";")

                            'Dependente2_Parentesco
                            ArquivoGera.Write(DR1("Dependente2_Parentesco") & ";")

                            'Dependente2_Cartorio
                            ArquivoGera.Write(DR1("Dependente2_Cartorio") & ";")

                            'Dependente2_Livro
                            ArquivoGera.Write(DR1("Dependente2_Livro") & ";")

                            'Dependente2_Folha
                            ArquivoGera.Write(DR1("Dependente2_Folha") & ";")

                            'Dependente2_Matricula
                            ArquivoGera.Write(DR1("Dependente2_Matricula") & ";")

                            'Dependente2_LocalNasc
                            ArquivoGera.Write(DR1("Dependente2_LocalNasc") & ";")

                            'Dependente2_UfNasc
                            ArquivoGera.Write(DR1("Dependente2_UfNasc") & ";")

                            'Dependente2_Nascim
                            ArquivoGera.Write(DR1("Dependente2_Nascim") & ";")

                            'Dependente3_Nome
                            ArquivoGera.Write(DR1("Dependente3_Nome") & ";")

                            'Dependente3_CPF
                            If DR1("Dependente3_CPF") = "   .   .   -" Then
                                ' Same empty-mask substitution, applied to the third dependent's
                                ' CPF.
                                ArquivoGera.Write("___.___.___-__" & ";")
                            Else
                                ArquivoGera.Write(DR1("Dependente3_CPF") & ";")
                            End If

                            'dependente3_Sexo
                            ArquivoGera.Write(DR1("Dependente3_Sexo") & ";")

                            'Dependente3_Parentesco
                            ArquivoGera.Write(DR1("Dependente3_Parentesco") & ";")

                            'Dependente3_Cartorio
                            ArquivoGera.Write(DR1("Dependente3_Cartorio") & ";")

                            'Dependente3_Livro
                            ArquivoGera.Write(DR1("Dependente3_Livro") & ";")

                            'Dependente3_Folha
                            ArquivoGera.Write(DR1("Dependente3_Folha") & ";")

                            'Dependente3_Matricula
                            ArquivoGera.Write(DR1("Dependente3_Matricula") & ";")

                            'Dependente3_LocalNasc
                            ArquivoGera.Write(DR1("Dependente3_LocalNasc") & ";")

                            'Dependente3_UfNasc
                            ArquivoGera.Write(DR1("Dependente3_UfNasc") & ";")

                            'Dependente3_Nascim
                            ArquivoGera.Write(DR1("Dependente3_Nascim") & ";")

                            'DataPis
                            ArquivoGera.Write(DR1("DataPis") & ";")

                            'CatCnh
                            ArquivoGera.Write(DR1("CatCnh") & ";")

                            'NomeConjuge
                            ArquivoGera.Write(DR1("NomeConjuge") & ";")

                            'DtNascConjuge
                            ArquivoGera.Write(DR1("DtNascConjuge") & ";")

                            'BenSeg
                            ArquivoGera.Write(DR1("BenSeg") & ";")

                            'Sindicato
                            ArquivoGera.Write(DR1("Sindicato") & ";")

                            'Funcao
                            ArquivoGera.Write(DR1("Funcao") & ";")

                            'Horario
                            ArquivoGera.Write(DR1("Horario") & ";")

                            'Obs
                            ArquivoGera.Write(DR1("Obs") & ";")

                            'Prazo1
                            ArquivoGera.Write(DR1("Prazo1") & ";")

                            'Prazo2
                            ArquivoGera.Write(DR1("Prazo2") & ";")

                            'RecebeADT
                            ArquivoGera.Write(DR1("RecebeADT") & ";")

                            'NumCartaoPonto
                            ArquivoGera.Write(DR1("NumCartaoPonto"))

                            ' WriteLine with no argument writes the writer's NewLine, which
                            ' defaults to Environment.NewLine, and so ends the record.
                            ArquivoGera.WriteLine()
                        Loop

                        ' Closing flushes the buffered text to disk before the success message
                        ' reports the path.
                        ArquivoGera.Close()
                        ArquivoGera.Dispose()
                        DR1.Close()
                        CN.Close()
                        CN.Dispose()
                        cmd.Dispose()
                        ' NomeArquivo is shown as built, including any doubled backslash from the
                        ' default folder.
                        MsgBox("Arquivo de admissões gerado com sucesso." & vbNewLine & "Localização do arquivo = " & NomeArquivo, vbInformation, "Módulo Admissão RalviZa")
                        ' BtnEmail_Click attaches whatever TxtCaminho holds, so this line ties the
                        ' export to the next mail.
                        TxtCaminho.Text = NomeArquivo
                    Else
                        ' Reached when rows were checked but Abre_Conexão returned False; the
                        ' writer has already created an empty file.
                        MsgBox("Nenhum registro foi selecionado para a geração do arquivo!" & vbNewLine & "O Arquivo foi gerado vazio!", MsgBoxStyle.Exclamation, "Módulo Admissão RalviZa")
                    End If
                    ' Closes the writer on the failed-connection branch; on the success branch it
                    ' was already closed above.
                    ArquivoGera.Close()

                Else
                    ' Reached when no row is checked; on this path no file is opened or written.
                    MsgBox("Nenhum registro foi selecionado para a geração do arquivo!" & vbNewLine & "O Arquivo foi gerado vazio!", MsgBoxStyle.Exclamation, "Módulo Admissão RalviZa")

                End If
            End If
        Catch exc As Exception
            ' exc.ToString includes the exception type and stack trace, and both are shown to the
            ' user.
            MessageBox.Show("Ocorreu um erro: " & exc.ToString,
                "Módulo Admissão RalviZa", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' Closes the writer and the shared connection if an exception left them open.
            If ArquivoGera IsNot Nothing Then ArquivoGera.Close()
            ' Only an open connection is closed; after the normal path it is already closed and
            ' this does nothing.
            If CN.State = ConnectionState.Open Then CN.Close()
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start passes the address on, and on .NET Framework the shell's default handler
        ' opens it.
        System.Diagnostics.Process.Start("http://www.empresa.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens this address the same way, through Process.Start and the default handler.
        System.Diagnostics.Process.Start("http://www.empresa.example/contato.asp")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This address has no scheme, so resolving it is left to the shell's handler.
        System.Diagnostics.Process.Start("www.facebook.com.br/empresaexemplo")
    End Sub

    ''' <summary>
    ''' FrmCadFunc is used through its default instance and receives its mode in Tag. ShowDialog
    ''' blocks until that form closes, so the reload that follows sees its changes.
    ''' </summary>
    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        FrmCadFunc.Tag = "NEW"
        FrmCadFunc.ShowDialog()
        Call Carrega_Grid_Func()
    End Sub

    Private Sub BtnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChange.Click
        Try
            ' RowCount = 1 is treated as an empty grid, as when the only row is the new-row
            ' placeholder, and a non-numeric ID means no saved record. Or evaluates both sides, so
            ' a null CurrentRow throws and ends in the Catch with the same message.
            If GridFunc.RowCount = 1 Or Not IsNumeric(GridFunc.CurrentRow.Cells(1).Value) Then
                MsgBox("Não existe registro a alterar!", vbInformation, "Módulo Admissão RalviZa")
                Exit Sub
            End If


            ' Reset first, so if the read below throws, an ID from an earlier edit is not left in
            ' vp_IDFunc.
            vp_IDFunc = 0
            vp_IDFunc = GridFunc.CurrentRow.Cells(1).Value
            ' Tag "CHANGE" together with vp_IDFunc is all this form passes to FrmCadFunc.
            FrmCadFunc.Tag = "CHANGE"
            FrmCadFunc.ShowDialog()
            Call Carrega_Grid_Func()
        Catch ex As Exception
            MsgBox("Não existe registro a alterar!", vbInformation, "Módulo Admissão RalviZa")
            Exit Sub
        End Try
    End Sub

    Private Sub BtnExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcluir.Click
        Try
            ' Same empty-grid and non-numeric-ID guard as BtnChange_Click, with the same
            ' fall-through to the Catch when CurrentRow is null.
            If GridFunc.RowCount = 1 Or Not IsNumeric(GridFunc.CurrentRow.Cells(1).Value) Then
                MsgBox("Não existe registro a excluir!", vbInformation, "Módulo Admissão RalviZa")
                Exit Sub
            End If

            Dim cmd As OleDbCommand

            ' Nothing is deleted unless the user answers Yes.
            If MsgBox("Deseja realmente excluir este registro?", vbYesNo + vbQuestion, "Módulo Admissão RalviZa") = vbYes Then
                If Abre_Conexão() Then

                    cmd = CN.CreateCommand()
                    ' Deletes by the ID in hidden column 1 of the current row, bound as a
                    ' parameter.
                    cmd.CommandText = "DELETE From Func Where ID_Func = ?"
                    cmd.Parameters.AddWithValue("?", GridFunc.CurrentRow.Cells(1).Value)
                    cmd.ExecuteNonQuery()


                    CN.Close()
                    ' CN is closed before the reload, because Carrega_Grid_Func goes through
                    ' Abre_Conexão and CN on its own.
                    Carrega_Grid_Func()
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception here, including a database error during the delete, shows this same
            ' message.
            MsgBox("Não existe registro a excluir!", vbInformation, "Módulo Admissão RalviZa")
            Exit Sub
        Finally
            ' Only an open connection is closed; on the normal path CN is already closed and this
            ' does nothing.
            If CN.State = ConnectionState.Open Then CN.Close()
        End Try

    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' End stops the whole process at once, without raising the forms' closing events.
        If MsgBox("Deseja realmente fechar o modulo de admissão RalviZa?", vbYesNo + vbQuestion, "Módulo Admissão RalviZa") = vbYes Then
            End
        End If
    End Sub

    Private Sub BtnLocalArq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLocalArq.Click

        FBD1.Description = "Selecione uma pasta para salvar o arquivo"
        ' MyComputer as the root lets the user browse every drive.
        FBD1.RootFolder = Environment.SpecialFolder.MyComputer
        FBD1.ShowNewFolderButton = True

        If FBD1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Replacing the text drops any file name left by an earlier export. A mail sent before
            ' the next export then tries to attach a folder and fails.
            TxtCaminho.Text = FBD1.SelectedPath
        End If

    End Sub

    Private Sub BtnGerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGerar.Click
        ' F5 and the button both come here, so the export has a single entry point.
        Call Sl_Gera_Arq_txt()
    End Sub

    Private Sub BtnEmail_Click(sender As System.Object, e As System.EventArgs) Handles BtnEmail.Click

        ' Every setting starts empty. Assunto is set to a fixed text whenever a ConfigMail row is
        ' read, so an empty Assunto means the row or the connection was missing.
        Dim Assunto As String = ""
        Dim CopiaCC As String = ""
        Dim CopiaCCO As String = ""
        Dim Destinatario As String = ""
        Dim Conteudo As String = ""
        Dim Remetente As String = ""
        Dim Porta As String = ""
        Dim ServidorSmtp As String = ""
        Dim Senha As String = ""

        Dim Anexo As Attachment
        Dim MsgMail As MailMessage
        Dim Cliente As SmtpClient

        If Abre_Conexão() Then
            Dim cmd As OleDbCommand
            Dim dr1 As OleDbDataReader

            cmd = CN.CreateCommand()
            cmd.CommandText = "SELECT * FROM ConfigMail"
            dr1 = cmd.ExecuteReader()
            ' Read is called once, so only the first ConfigMail row is used. HasRows is true
            ' whenever the table has any row.
            dr1.Read()
            If dr1.HasRows = True Then
                'montagem do e-mail
                Assunto = "Arquivo de admissões enviado apartir do módulo (Admissões RalviZa)"
                ' A null column reads as blank.
                CopiaCC = dr1("CC") & ""
                CopiaCCO = dr1("CCO") & ""
                Destinatario = dr1("Destinatario") & ""
                Conteudo = dr1("Mensagem") & ""
                ' The lookup uses the column name exactly as written, "Rementente".
                Remetente = dr1("Rementente") & ""
                Senha = dr1("Senha") & ""
                ServidorSmtp = dr1("SMTP") & ""
                ' Porta is kept as text and converted to a number only when the SmtpClient is
                ' built.
                Porta = dr1("Porta") & ""
            End If
            dr1.Close()
            CN.Close()
            CN.Dispose()
            cmd.Dispose()
        End If

        ' Only the first blank setting is reported, in this order. Answering No to any prompt
        ' leaves the If chain, and the method ends without sending.
        If Assunto = "" Then
            If MsgBox("O campo assunto está em branco. Deseja acessar as configurações de envio de e-mail para gravar um assunto padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If

        ElseIf Destinatario = "" Then
            If MsgBox("O campo destinatário está em branco. Deseja acessar as configurações de envio de e-mail para gravar um destinatário padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If
        ElseIf Conteudo = "" Then
            If MsgBox("O campo conteúdo da mensagem está em branco. Deseja acessar as configurações de envio de e-mail para gravar uma mensagem padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If
        ElseIf Remetente = "" Then
            If MsgBox("O campo remetente está em branco. Deseja acessar as configurações de envio de e-mail para gravar um remetente padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If
        ElseIf Senha = "" Then
            If MsgBox("O campo senha está em branco. Deseja acessar as configurações de envio de e-mail para gravar uma senha padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If
        ElseIf ServidorSmtp = "" Then
            If MsgBox("O campo SMTP está em branco. Deseja acessar as configurações de envio de e-mail para gravar o SMTP padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If
        ElseIf Porta = "" Then
            If MsgBox("O campo porta está em branco. Deseja acessar as configurações de envio de e-mail para gravar uma porta padrão?", vbYesNo + vbCritical, "Módulo Admissão RalviZa") = vbYes Then
                ConfigMail.ShowDialog()
                Exit Sub
            End If
        Else 'mensagem configurada com sucesso (checa se foi anexado algum arquivo = TxtCaminho)

            ' crie a mensagem
            MsgMail = New MailMessage
            ' de
            MsgMail.From = New MailAddress("<" & Remetente & ">")
            ' Para
            MsgMail.To.Add("<" & Destinatario & ">")
            ' cópias
            If CopiaCC <> "" Then MsgMail.CC.Add(CopiaCC)
            ' MailAddressCollection.Add(string) accepts a comma-separated list, so CC and CCO may
            ' hold several addresses.
            If CopiaCCO <> "" Then MsgMail.Bcc.Add(CopiaCCO)
            ' prioridade da mensagem
            MsgMail.Priority = MailPriority.Normal
            ' Esta infomação deve ou não ser no formato html?
            MsgMail.IsBodyHtml = True
            ' Assunto da mensagem
            MsgMail.Subject = Assunto
            ' Corpo da mensagem
            MsgMail.Body = "<b>" & Conteudo & "</b>"

            ' crio o anexo
            Try
                ' TxtCaminho must hold the exported file's full path, as left by Sl_Gera_Arq_txt.
                ' A folder path or a missing file throws, and the Catch below stops the send.
                Anexo = New Attachment(TxtCaminho.Text)
                ' anexando o arquivo na mensagem
                MsgMail.Attachments.Add(Anexo)
            Catch ex As Exception
                ' Every attachment failure gets this message, whatever the exception was.
                MsgBox("Não foi possível localizar o arquivo a ser anexado no e-mail, por favor selecione o(s) Registro(s) desejado(s) e tente gerar o arquivo novamente!", vbCritical, "Módulo Admissão RalviZa")
                Exit Sub
            End Try

            ' codificação que deve ser usada para o assunto da mensagem
            MsgMail.SubjectEncoding = System.Text.Encoding.GetEncoding("ISO-8859-1")
            ' codificação que deve ser usada para o corpo da mensagem
            MsgMail.BodyEncoding = System.Text.Encoding.GetEncoding("ISO-8859-1")

            ' crie o cliente, note que é necessário informar o smtp e a porta
            Cliente = New SmtpClient(ServidorSmtp, Porta)
            ' configura as credenciais para passar por autenticação
            Cliente.Credentials = New System.Net.NetworkCredential(Remetente, Senha)
            ' a senha e o anexo só seguem depois do STARTTLS
            Cliente.EnableSsl = True
            ' Host and Port repeat what the constructor already set. Porta went through an
            ' implicit text-to-Integer conversion there: "587" converts, while non-numeric text
            ' throws before this line, outside any Try.
            Cliente.Host = ServidorSmtp
            Cliente.Port = Porta

            ' envia a mensagem
            Try
                ' Send blocks the form until the server answers or the client's default Timeout of
                ' 100 seconds passes. Any SMTP or network failure is caught and its message shown.
                Cliente.Send(MsgMail)
                MsgBox("E-mail enviado com sucesso !")
            Catch ex As Exception
                MsgBox("Ocorreram problemas no envio do e-mail. Erro = " & ex.Message)
            End Try

            ' Disposing the message also disposes its attachment and releases the exported file.
            MsgMail.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Toggles column 0 in code, and only for rows whose hidden ID is numeric, so a row without a
    ''' saved record cannot be checked.
    ''' </summary>
    Private Sub GridFunc_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridFunc.CellContentClick
        If e.ColumnIndex() = 0 Then
            If Not IsNumeric(GridFunc.CurrentRow.Cells(1).Value) Then
                Exit Sub
            Else
                ' The value is set directly on the cell, which is what Sl_Gera_Arq_txt reads when
                ' it compares Cells(0) to True.
                If GridFunc.CurrentRow.Cells(0).Value = False Then
                    GridFunc.CurrentRow.Cells(0).Value = True
                Else
                    GridFunc.CurrentRow.Cells(0).Value = False
                End If
            End If
        End If
    End Sub

    Private Sub BtnConfigMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConfigMail.Click
        ' ConfigMail is shown modally through its default instance; BtnEmail_Click reads the saved
        ' settings again on its next run.
        ConfigMail.ShowDialog()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' The manual is looked up beside the executable. If the file is missing, Process.Start
        ' throws and nothing here catches it.
        System.Diagnostics.Process.Start(Application.StartupPath & "\ManualModuloAdmissões.pdf")
    End Sub
End Class
