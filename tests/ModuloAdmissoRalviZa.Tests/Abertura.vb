''' <summary>The main window: list, file generation, delete and exit.</summary>
Public Class Abertura
    Implements IDisposable

    ''' <summary>The file layout: the column each field of a line comes from, in order.</summary>
    Const Layout As String = "NomeFunc;Sexo;Cpf;PIS;RG;OrgaoRG;DataRg;EstadoCivil;Raca;GrauInstrucao;Ctps;SerieCtps;UfCtps;RegOrgaoClasse;OrgaoClasse;DataOrgaoClasse;CNH;OrgaoCNH;DataCNH;DataNasc;MunicNasc;CodMunicNasc;UfNasc;PaisNasc;Nacionalidade;NomePai;NomeMae;NumRegEstranger;OrgaoEstranger;DataExpEstranger;DataChegada;Naturalizado;DataNaturalizacao;CasadoBrasileiro;FilhosBrasileiros;TipoLogradouro;Endereco;NumEnd;Cep;Complemento;Bairro;MunicEnd;CodMunicEnd;UfEnd;DefFisica;DefVisual;DefAuditiva;DefMental;DefIntelectual;Reabilitado;Fone;Celular;Email;DataAdmissao;UfIdent;TituloEleit;ZonaEleit;SecaoEleit;Reservista;Salario;TipoSal;Categoria;DataCtps;Dependente1_Nome;Dependente1_CPF;Dependente1_Sexo;Dependente1_Parentesco;Dependente1_Cartorio;Dependente1_Livro;Dependente1_Folha;Dependente1_Matricula;Dependente1_LocalNasc;Dependente1_UfNasc;Dependente1_Nascim;Dependente2_Nome;Dependente2_CPF;Dependente2_Sexo;Dependente2_Parentesco;Dependente2_Cartorio;Dependente2_Livro;Dependente2_Folha;Dependente2_Matricula;Dependente2_LocalNasc;Dependente2_UfNasc;Dependente2_Nascim;Dependente3_Nome;Dependente3_CPF;Dependente3_Sexo;Dependente3_Parentesco;Dependente3_Cartorio;Dependente3_Livro;Dependente3_Folha;Dependente3_Matricula;Dependente3_LocalNasc;Dependente3_UfNasc;Dependente3_Nascim;DataPis;CatCnh;NomeConjuge;DtNascConjuge;BenSeg;Sindicato;Funcao;Horario;Obs;Prazo1;Prazo2;RecebeADT;NumCartaoPonto"

    ''' <summary>
    ''' The window under test. xUnit builds a new Abertura for each test, so each test gets its own
    ''' database, folder and window.
    ''' </summary>
    Private ReadOnly Janela As FrmAbertura
    ''' <summary>
    ''' A folder for each instance, named by a GUID in hex without dashes, so generated files never
    ''' mix. The constructor creates it and Dispose deletes it with its contents.
    ''' </summary>
    Private ReadOnly Pasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "admissoes_" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Seeds three hires before Show, since the window reads the list when it opens. The third hire
    ''' gets every layout column set to the column's own name, and its UPDATE assumes the fresh
    ''' database numbers the three inserts 1, 2, 3.
    ''' </summary>
    Public Sub New()
        Inicia()
        Sql("INSERT INTO Func (NomeFunc, DataAdmissao, Cpf, Dependente1_CPF) VALUES ('Ana Souza', '02/01/2024', '   .   .   -', '   .   .   -')")
        Sql("INSERT INTO Func (NomeFunc, DataAdmissao) VALUES ('Bruno Lima', '15/03/2024')")
        Sql("INSERT INTO Func DEFAULT VALUES")
        For Each Coluna In Layout.Split(";"c)
            Sql("UPDATE Func SET " & Coluna & " = '" & Coluna & "' WHERE ID_Func = 3")
        Next
        IO.Directory.CreateDirectory(Pasta)
        Janela = New FrmAbertura
        Janela.Show()
    End Sub

    ''' <summary>
    ''' The window is disposed before its folder is deleted. Termina then stops the answering timer,
    ''' deletes the database and rethrows any queued action that failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Janela.Dispose()
        IO.Directory.Delete(Pasta, True)
        Termina()
    End Sub

    <Fact>
    Public Sub Lista_as_admissoes_desmarcadas()
        ' The count is the three hires plus the grid's new-row line, which is why only rows 0 to 2
        ' are checked for an unticked box.
        Assert.Equal(4, Janela.GridFunc.RowCount)
        Assert.Equal("Ana Souza", Janela.GridFunc.Rows(0).Cells(2).Value)
        Assert.Equal("02/01/2024", Janela.GridFunc.Rows(0).Cells(3).Value)
        Assert.Equal("Bruno Lima", Janela.GridFunc.Rows(1).Cells(2).Value)
        Assert.All(Enumerable.Range(0, 3), Sub(I) Assert.Equal(False, Janela.GridFunc.Rows(I).Cells(0).Value))
    End Sub

    <Fact>
    Public Sub Gera_so_as_marcadas_com_cada_campo_no_lugar()
        Marca(Janela, 0)
        Marca(Janela, 2)
        ' Row 1 is clicked twice, so its mark toggles off and only rows 0 and 2 reach the file, in
        ' grid order.
        Marca(Janela, 1)
        Marca(Janela, 1)
        Janela.TxtCaminho.Text = Pasta
        Janela.BtnGerar.PerformClick()
        Dim Linhas = IO.File.ReadAllLines(IO.Path.Combine(Pasta, "ADMISSOES_RALVIZA.txt"))
        Assert.Equal(2, Linhas.Length)
        Dim Ana = Linhas(0).Split(";"c)
        ' There is one field per layout column. Sexo was never set, so the second field is empty,
        ' and the blank CPF mask is written as underscores.
        Assert.Equal(109, Ana.Length)
        Assert.Equal({"Ana Souza", "", "___.___.___-__"}, Ana.Take(3))
        Assert.Equal("___.___.___-__", Ana(Array.IndexOf(Layout.Split(";"c), "Dependente1_CPF")))
        Assert.Equal("02/01/2024", Ana(Array.IndexOf(Layout.Split(";"c), "DataAdmissao")))
        ' The third hire holds each column's name in that column, so a line equal to Layout proves
        ' every field sits in its place.
        Assert.Equal(Layout, Linhas(1))
        ' The box now holds the file's full path. Backslashes become '/' so it matches
        ' Path.Combine off Windows.
        Assert.Equal(IO.Path.Combine(Pasta, "ADMISSOES_RALVIZA.txt"), Janela.TxtCaminho.Text.Replace("\", "/"))
    End Sub

    <Fact>
    Public Sub Nao_gera_sem_pasta_nem_sem_marcadas()
        Marca(Janela, 0)
        Janela.TxtCaminho.Text = ""
        Janela.BtnGerar.PerformClick()
        Janela.TxtCaminho.Text = Pasta
        ' Clicking row 0 again unticks it, so this try has nothing marked and the folder must
        ' still hold no file.
        Marca(Janela, 0)
        Janela.BtnGerar.PerformClick()
        Assert.Equal({"Caminho não pode ser nulo!", "Nenhum registro foi selecionado para a geração do arquivo!" & vbNewLine & "O Arquivo foi gerado vazio!"}, Mensagens)
        Assert.Empty(IO.Directory.GetFiles(Pasta))
    End Sub

    <Fact>
    Public Sub Exclui_a_selecionada_depois_do_sim()
        Janela.GridFunc.CurrentCell = Janela.GridFunc.Rows(1).Cells(2)
        ' The queued Yes answers the confirmation. The first hire and the hire named after the
        ' columns remain.
        Respostas.Enqueue(DialogResult.Yes)
        Janela.BtnExcluir.PerformClick()
        Assert.Equal({"Deseja realmente excluir este registro?"}, Mensagens)
        Assert.Equal({"Ana Souza", "NomeFunc"}, Sql("SELECT NomeFunc FROM Func").Rows.Cast(Of DataRow).Select(Function(R) R(0)))
        Assert.Equal(3, Janela.GridFunc.RowCount)
    End Sub

    <Fact>
    Public Sub Alterar_e_excluir_sem_linha_avisam()
        ' Row 3 is the new-row line, not a hire, so change and delete each only warn.
        Janela.GridFunc.CurrentCell = Janela.GridFunc.Rows(3).Cells(2)
        Janela.BtnChange.PerformClick()
        Janela.BtnExcluir.PerformClick()
        Assert.Equal({"Não existe registro a alterar!", "Não existe registro a excluir!"}, Mensagens)
        Assert.Equal(3, Sql("SELECT * FROM Func").Rows.Count)
    End Sub

    <Fact>
    Public Sub Pasta_escolhida_vai_para_o_caminho()
        ' The action answers the modal folder dialog: it sets the chosen path and closes the
        ' dialog with OK.
        Acoes.Enqueue(Sub(F)
                          Janela.FBD1.SelectedPath = Pasta
                          F.DialogResult = DialogResult.OK
                      End Sub)
        Janela.BtnLocalArq.PerformClick()
        Assert.Equal(Pasta, Janela.TxtCaminho.Text)
    End Sub

    <Fact>
    Public Sub Sair_com_nao_mantem_a_janela()
        Respostas.Enqueue(DialogResult.No)
        ' With No queued, the exit question leaves the window open.
        Tecla(Janela, Keys.Escape)
        Assert.Equal({"Deseja realmente fechar o modulo de admissão RalviZa?"}, Mensagens)
        Assert.True(Janela.Visible)
    End Sub

    <Fact>
    Public Sub Sem_banco_avisa_e_abre_vazia()
        Janela.Dispose()
        ' With the file gone, FailIfMissing in the SQLite connection string makes opening fail
        ' rather than create a database. The window shows one error and only its new-row line.
        IO.File.Delete(Banco)
        Dim Outra As New FrmAbertura
        Outra.Show()
        Assert.StartsWith("Ocorreu um erro: ", Assert.Single(Mensagens))
        Assert.Equal(1, Outra.GridFunc.RowCount)
        Outra.Dispose()
    End Sub
End Class
