''' <summary>FrmCadFunc opened from the main window: defaults, change, municipality search, save.</summary>
Public Class Cadastro
    Implements IDisposable

    ''' <summary>A hire with every column filled as the form shows it (blank masks as the form shows them).</summary>
    Private Shared ReadOnly Maria As New Dictionary(Of String, String) From {
        {"NomeFunc", "Maria Oliveira"}, {"Sexo", "F"}, {"CPF", "529.982.247-25"}, {"PIS", "10112345678"},
        {"DataPis", "10/01/2010"}, {"RG", "1234567890"}, {"OrgaoRG", "SSP"}, {"DataRG", "05/05/2005"},
        {"CTPS", "12345"}, {"SerieCtps", "001"}, {"UFCtps", "SC"}, {"RegOrgaoClasse", "CRC 123"},
        {"OrgaoClasse", "CRC"}, {"DataOrgaoClasse", "01/03/2015"}, {"CNH", "98765432100"}, {"OrgaoCNH", "DETRAN"},
        {"DataCnh", "20/08/2012"}, {"CatCnh", "AB"}, {"DataNasc", "15/04/1990"}, {"MunicNasc", "Pelotas"},
        {"CodMunicNasc", "4314407"}, {"UFNasc", "RS"}, {"Nacionalidade", "Brasileira"}, {"NomePai", "José Oliveira"},
        {"NomeMae", "Rosa Oliveira"}, {"NumRegEstranger", "-"}, {"OrgaoEstranger", "-"}, {"DataExpEstranger", "-"},
        {"DataChegada", "-"}, {"Naturalizado", "-"}, {"DataNaturalizacao", "-"}, {"CasadoBrasileiro", "-"},
        {"FilhosBrasileiros", "-"}, {"Endereco", "dos Andradas"}, {"NumEnd", "1234"}, {"CEP", "90020-000"},
        {"Complemento", "ap 301"}, {"Bairro", "Centro"}, {"MunicEnd", "Porto Alegre"}, {"CodMunicEnd", "4314902"},
        {"UfEnd", "RS"}, {"DefFisica", "Sim"}, {"DefVisual", "Não"}, {"DefAuditiva", "Sim"}, {"DefMental", "Não"},
        {"DefIntelectual", "Não"}, {"Fone", "(51) 3333-4444"}, {"Celular", "(51) 99999-8888"},
        {"Email", "maria@exemplo.com"}, {"DataAdmissao", "01/02/2024"}, {"Reabilitado", "Sim"}, {"PaisNasc", "Brasil"},
        {"EstadoCivil", "Casado(a)"}, {"Raca", "Parda"}, {"GrauInstrucao", "Superior completo"},
        {"TipoLogradouro", "Avenida"}, {"DataCtps", "10/10/2010"}, {"UfIdent", "RS"}, {"TituloEleit", "123456789012"},
        {"ZonaEleit", "001"}, {"SecaoEleit", "0123"}, {"Reservista", "R-55"}, {"Salario", "2500,00"},
        {"TipoSal", "Mensal"}, {"Categoria", "Empregado"},
        {"Dependente1_Nome", "Pedro Oliveira"}, {"Dependente1_CPF", "111.444.777-35"}, {"Dependente1_Sexo", "M"},
        {"Dependente1_Parentesco", "Filho(a)"}, {"Dependente1_Cartorio", "Cartório Central"}, {"Dependente1_Livro", "A1"},
        {"Dependente1_Folha", "12"}, {"Dependente1_Matricula", "123456"}, {"Dependente1_LocalNasc", "Porto Alegre"},
        {"Dependente1_UfNasc", "RS"}, {"Dependente1_Nascim", "03/03/2015"},
        {"Dependente2_Nome", "Ana Oliveira"}, {"Dependente2_CPF", "   .   .   -"}, {"Dependente2_Sexo", "F"},
        {"Dependente2_Parentesco", "Enteado(a)"}, {"Dependente2_Cartorio", "Cartório Norte"}, {"Dependente2_Livro", "B2"},
        {"Dependente2_Folha", "34"}, {"Dependente2_Matricula", "654321"}, {"Dependente2_LocalNasc", "Canoas"},
        {"Dependente2_UfNasc", "RS"}, {"Dependente2_Nascim", "04/04/2018"},
        {"Dependente3_Nome", ""}, {"Dependente3_CPF", "   .   .   -"}, {"Dependente3_Sexo", "M"},
        {"Dependente3_Parentesco", "Filho(a)"}, {"Dependente3_Cartorio", ""}, {"Dependente3_Livro", ""},
        {"Dependente3_Folha", ""}, {"Dependente3_Matricula", ""}, {"Dependente3_LocalNasc", ""},
        {"Dependente3_UfNasc", "RS"}, {"Dependente3_Nascim", "  /  /"},
        {"BenSeg", "SIM"}, {"NomeConjuge", "Carlos Souza"}, {"DtNascConjuge", "12/12/1988"},
        {"Sindicato", "Comerciários"}, {"Funcao", "Auxiliar administrativo"}, {"Horario", "08:00 às 17:48"},
        {"Obs", "Primeiro emprego"}, {"Prazo1", "45"}, {"Prazo2", "45"}, {"RecebeADT", "NÃO"}, {"NumCartaoPonto", "77"}}

    ''' <summary>
    ''' The main window each test drives. FrmCadFunc opens from it modally and is answered through
    ''' the Acoes queue.
    ''' </summary>
    Private ReadOnly Janela As FrmAbertura

    Public Sub New()
        Inicia()
        ' Keys and Values enumerate in the same order, so each value lands in its own column.
        ' Values go straight into quoted SQL literals, so none may contain an apostrophe.
        Sql("INSERT INTO Func (" & String.Join(", ", Maria.Keys) & ") VALUES ('" & String.Join("', '", Maria.Values) & "')")
        Janela = New FrmAbertura
        Janela.Show()
        ' Selecting the hire's name cell makes it the row that change (F2) loads.
        Janela.GridFunc.CurrentCell = Janela.GridFunc.Rows(0).Cells(2)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Janela.Dispose()
        Termina()
    End Sub

    Private Function Linha() As DataRow
        ' Reads the hire back by name. Rows(0) throws if the row is missing.
        Return Sql("SELECT * FROM Func WHERE NomeFunc = 'Maria Oliveira'").Rows(0)
    End Function

    <Fact>
    Public Sub Nova_admissao_abre_com_os_padroes_e_Esc_fecha()
        Dim Tela As FrmCadFunc = Nothing
        Dim Valores() As Object = Nothing
        ' The action runs when the timer finds the modal form. It records the defaults, then
        ' Escape closes the form without saving, which is why the table still has one row.
        Acoes.Enqueue(Sub(F)
                          Tela = F
                          Valores = {Tela.TxtNome.Text, Tela.CbTipoLogradouro.Text, Tela.TxtUfNasc.Text, Tela.TxtUfEnd.Text,
                              Tela.TxtCPF.Text, Tela.TxtSalario.Text, Tela.CbDefReabilitado.Text, Tela.CBPaisNasc.Text,
                              Tela.CbNacion.Text, Tela.OptMasculino.Checked, Tela.ChkRecebeAdt.Checked, Tela.TabControl1.SelectedTab.Name}
                          Tecla(Tela, Keys.Escape)
                      End Sub)
        Janela.BtnNew.PerformClick()
        ' These are a new hire's defaults: blank name and CPF mask, Rua, RS in both state boxes, a
        ' 0,00 salary, Brasil and Brasileira, male selected, the advance box ticked and the first
        ' tab shown.
        Assert.Equal({"", "Rua", "RS", "RS", "   .   .   -", "0,00", "Não", "Brasil", "Brasileira", True, True, "TabPage1"}, Valores)
        Assert.True(Tela.IsDisposed)
        Assert.Equal(1, Sql("SELECT * FROM Func").Rows.Count)
    End Sub

    <Fact>
    Public Sub Alterar_carrega_a_linha_e_a_nova_seguinte_volta_em_branco()
        Dim Alterada() As Object = Nothing, Nova() As Object = Nothing
        ' Actions are taken in the order the forms open: the first answers the change form, the
        ' second the new one. A lambda typed FrmCadFunc is cast from Form when invoked, so a wrong
        ' form throws and Termina reports it.
        Acoes.Enqueue(Sub(F As FrmCadFunc)
                          Alterada = {F.TxtNome.Text, F.OptFeminino.Checked, F.TxtCPF.Text, F.CbEstCivil.Text, F.TxtCep.Text,
                              F.TxtFone.Text, F.ChkDefFisica.Checked, F.ChkDefVisual.Checked, F.ChkRecebeAdt.Checked,
                              F.ChkBenSeg.Checked, F.DtNascDep1.Text, F.DtNascDep2.Text, F.OptFemDep2.Checked}
                          F.BtnSair.PerformClick()
                      End Sub)
        Acoes.Enqueue(Sub(F As FrmCadFunc)
                          Nova = {F.TxtNome.Text, F.ChkDefFisica.Checked, F.ChkRecebeAdt.Checked, F.DtNascDep1.Text}
                          F.BtnSair.PerformClick()
                      End Sub)
        Tecla(Janela, Keys.F2)
        ' F2 loads the selected hire and F7 then opens a new one. The second snapshot checks that
        ' name, boxes and dependent date come back blank or at their defaults.
        Tecla(Janela, Keys.F7)
        ' Stored text maps to controls: Sexo F selects female, and DefFisica Sim and DefVisual Não
        ' set their boxes. RecebeADT NÃO unticks the advance box, BenSeg SIM ticks its box, and
        ' Dependente2_Sexo F selects that dependent's female option.
        Assert.Equal({"Maria Oliveira", True, "529.982.247-25", "Casado(a)", "90020-000", "(51) 3333-4444", True, False, False,
                      True, "03/03/2015", "04/04/2018", True}, Alterada)
        Assert.Equal({"", False, True, "  /  /"}, Nova)
    End Sub

    <Fact>
    Public Sub Pesquisa_de_municipio_filtra_e_preenche_cada_grupo()
        Dim Filtradas As Integer
        Dim Nasc() As String = Nothing, Ende() As String = Nothing
        ' The actions are queued in opening order: the registration form, then the search opened
        ' for the birth group, then the search F4 opens from the address municipality. Each search
        ' form is answered by the extra timer Tela starts while an action runs.
        Acoes.Enqueue(Sub(F As FrmCadFunc)
                          F.BtnPesqMunicNasc.PerformClick()
                          Nasc = {F.TxtMunicNasc.Text, F.TxtCodMunicNasc.Text, F.TxtUfNasc.Text}
                          Tecla(F.TxtMunicEnd, Keys.F4)
                          Ende = {F.TxtMunicEnd.Text, F.TxtCodMunicEnd.Text, F.TxtUfEnd.Text, F.TxtMunicNasc.Text}
                          Tecla(F, Keys.Escape)
                      End Sub)
        Acoes.Enqueue(Sub(F As FrmPesqMunic)
                          F.TxtPesquisa.Text = "são"
                          ' Counts the rows left after filtering by 'são', leaving out the new-row
                          ' line; two municipalities match.
                          Filtradas = F.GridCidade.Rows.Cast(Of DataGridViewRow).Count(Function(R) Not R.IsNewRow)
                          F.TxtPesquisa.Text = "alegr"
                          ' Enter, with 'alegr' typed, fills the birth group with the current
                          ' row's name, code and state.
                          Tecla(F, Keys.Enter)
                      End Sub)
        Acoes.Enqueue(Sub(F As FrmPesqMunic)
                          F.TxtPesquisa.Text = "curi"
                          F.GridCidade.CurrentCell = F.GridCidade.Rows(0).Cells(0)
                          ' A double-click on the first row after filtering 'curi' fills the
                          ' address group and leaves the birth group's municipality as it was.
                          Dispara(F.GridCidade, "OnCellContentDoubleClick", New DataGridViewCellEventArgs(0, 0))
                      End Sub)
        Janela.BtnNew.PerformClick()
        Assert.Equal(2, Filtradas)
        Assert.Equal({"Porto Alegre", "4314902", "RS"}, Nasc)
        Assert.Equal({"Curitiba", "4106902", "PR", "Porto Alegre"}, Ende)
    End Sub

    <Fact>
    Public Sub Nova_admissao_gravada_aparece_na_lista()
        Acoes.Enqueue(Sub(F As FrmCadFunc)
                          F.TxtNome.Text = "João Pereira"
                          ' Only name and admission date are typed; every other column is saved
                          ' from the form's defaults.
                          F.DtAdmissao.Text = "10/12/2026"
                          F.BtnGravar.PerformClick()
                      End Sub)
        Janela.BtnNew.PerformClick()
        Assert.Empty(Mensagens)
        ' The new hire shows as the grid's second row.
        Assert.Equal({"João Pereira", "10/12/2026"}, {Janela.GridFunc.Rows(1).Cells(2).Value, Janela.GridFunc.Rows(1).Cells(3).Value})
        Dim Joao = Sql("SELECT * FROM Func WHERE NomeFunc = 'João Pereira'").Rows(0)
        ' Defaults as stored: M, the blank CPF mask, Não for an unticked deficiency box, NÃO for
        ' an unticked BenSeg, SIM for the ticked advance box and '  /  /' for an empty date.
        Assert.Equal({"M", "   .   .   -", "Rua", "Não", "NÃO", "SIM", "Brasileira", "  /  /"},
                     {Joao("Sexo"), Joao("CPF"), Joao("TipoLogradouro"), Joao("DefFisica"), Joao("BenSeg"), Joao("RecebeADT"), Joao("Nacionalidade"), Joao("Dependente1_Nascim")})
    End Sub

    <Fact>
    Public Sub Alterar_e_gravar_mantem_cada_campo_e_o_arquivo_os_leva()
        ' F5 saves the loaded hire untouched, so every column must read back exactly as inserted,
        ' blank masks and dashes included.
        Acoes.Enqueue(Sub(F) Tecla(F, Keys.F5))
        Tecla(Janela, Keys.F2)
        Dim Gravada = Linha()
        Assert.All(Maria, Sub(Campo) Assert.Equal(Campo.Value, Gravada(Campo.Key)))

        ' The file goes into the shared temp folder, which the e-mail tests also write; tests run
        ' one at a time, so each run overwrites it.
        Janela.TxtCaminho.Text = IO.Path.GetTempPath()
        Marca(Janela, 0)
        Tecla(Janela, Keys.F5)
        Dim Campos = IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetTempPath(), "ADMISSOES_RALVIZA.txt"))(0).Split(";"c)
        Assert.Equal({"Maria Oliveira", "F", "529.982.247-25", "10112345678"}, Campos.Take(4))
        Assert.Contains("03/03/2015", Campos)
        Assert.Contains("04/04/2018", Campos)
        ' These are the last nine of the 109 fields, from BenSeg to NumCartaoPonto, in the
        ' layout's order.
        Assert.Equal({"SIM", "Comerciários", "Auxiliar administrativo", "08:00 às 17:48", "Primeiro emprego", "45", "45", "NÃO", "77"}, Campos.Skip(100))
    End Sub

    <Fact>
    Public Sub Recusa_nome_vazio_CPF_e_PIS_errados_sem_gravar()
        Dim Abas As New List(Of String)
        ' Each save is refused with one message. The causes, in turn, are an empty name, a CPF
        ' that differs from a valid one in its tenth digit, dependent 2's CPF, and then a PIS. The
        ' form switches to the tab holding a bad CPF and focuses the PIS box.
        Acoes.Enqueue(Sub(F As FrmCadFunc)
                          F.BtnGravar.PerformClick()
                          F.TxtNome.Text = "Rui"
                          F.TxtCPF.Text = "52998224715"
                          F.BtnGravar.PerformClick()
                          Abas.Add(F.TabControl1.SelectedTab.Name)
                          ' With the CPF cleared, only dependent 2's CPF is wrong: it is the
                          ' accepted dependent 1 number with its last digit changed.
                          F.TxtCPF.Text = ""
                          F.TxtCpfDep2.Text = "11144477734"
                          F.BtnGravar.PerformClick()
                          Abas.Add(F.TabControl1.SelectedTab.Name)
                          F.TxtCpfDep2.Text = ""
                          ' The PIS digits are 10112345679, the value Funcoes shows Calc_PIS
                          ' rejects.
                          F.TxtPIS.Text = "101.1234.567-9"
                          F.BtnGravar.PerformClick()
                          Abas.Add(F.ActiveControl.Name)
                          Tecla(F, Keys.Escape)
                      End Sub)
        Janela.BtnNew.PerformClick()
        Assert.Equal({"O nome do funcionário não pode ficar em branco!", "O CPF do funcionário é inválido!",
                      "O CPF do dependente 2 é inválido!", "O PIS do funcionário é inválido!"}, Mensagens)
        Assert.Equal({"TabPage2", "TabPage4", "TxtPIS"}, Abas)
        ' None of the four attempts was saved.
        Assert.Equal(1, Sql("SELECT * FROM Func").Rows.Count)
    End Sub
End Class
