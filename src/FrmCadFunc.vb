' Registers a new employee or edits an existing one in the Func table, over OleDb on the shared
' connection CN. Load works in one of two modes, chosen by the form's Tag. For "NEW" it resets
' every control to a default. Otherwise it reads the row whose ID_Func is vp_IDFunc into the
' controls. BtnGravar writes the same columns back as an INSERT or an UPDATE, so Load, the column
' list in Save and the flag literals ("M"/"F", "Sim"/"Não", "SIM"/"NÃO") must stay matched. Each
' handler opens CN through Abre_Conexão and closes it before returning.
Imports System.Data.OleDb

Partial Public Class FrmCadFunc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-level shortcuts. Enter becomes Tab, so it moves focus to the next control in tab order.
    ''' F5 runs the same save path as the button and Escape the same exit path; the KeyEventArgs is
    ''' passed on where an EventArgs is expected.
    ''' </summary>
    Private Sub FrmCadFunc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                SendKeys.Send("{Tab}")
            Case Keys.F5
                BtnGravar_Click(sender, e)
            Case Keys.Escape
                BtnSair_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Picks its mode from Tag. Only the exact string "NEW" resets the fields; any other Tag,
    ''' including none, loads the record for vp_IDFunc. Either way the form opens on the first tab.
    ''' </summary>
    Private Sub FrmCadFunc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TxtNome.Select()

        ' Tag is an Object, so this comparison is late-bound. A Tag of Nothing compares as an
        ' empty string, fails the test and falls through to the edit path.
        If Me.Tag = "NEW" Then

            ' Combo defaults are chosen by position, so they depend on the item order in each
            ' list. If CbTipoLogradouro holds fewer than 34 items, index 33 throws
            ' ArgumentOutOfRangeException.
            CbDefReabilitado.SelectedIndex = 1
            CbEstCivil.SelectedIndex = 0
            CbInstrucao.SelectedIndex = 0
            CBPaisNasc.SelectedIndex = 0
            CbRaca.SelectedIndex = 0
            CbTipoLogradouro.SelectedIndex = 33
            TxtNome.Text = ""
            OptMasculino.Checked = True
            TxtCPF.Text = ""
            TxtPIS.Text = ""
            TxtIdentidade.Text = ""
            TxtOrgaoEmissorIdent.Text = ""
            TxtCtps.Text = ""
            TxtSerieCtps.Text = ""
            TxtUfCtps.Text = "RS"
            TxtRegOrgaoClasse.Text = ""
            TxtExpOrgaoClasse.Text = ""
            TxtCnh.Text = ""
            TxtExpeditorCnh.Text = ""
            TxtMunicNasc.Text = ""
            TxtCodMunicNasc.Text = "0"
            TxtUfNasc.Text = "RS"
            CbNacion.SelectedIndex = 0
            TxtNomePai.Text = ""
            TxtNomeMae.Text = ""
            TxtNomeConjuge.Text = ""
            TxtEnd.Text = ""
            TxtNumEnd.Text = "0"
            TxtCep.Text = ""
            TxtComplEnd.Text = ""
            TxtBairroEnd.Text = ""
            TxtMunicEnd.Text = ""
            TxtCodMunicEnd.Text = "0"
            TxtUfEnd.Text = "RS"
            ChkDefFisica.Checked = False
            ChkDefVisual.Checked = False
            ChkDefAuditiva.Checked = False
            ChkDefMental.Checked = False
            ChkDefIntelectual.Checked = False
            TxtFone.Text = TxtFone.MaskFull
            TxtCelular.Text = TxtCelular.MaskFull
            TxtEmail.Text = ""
            TxtUfIdent.Text = "RS"
            TxtTituloEleit.Text = ""
            TxtZonaEleit.Text = ""
            TxtSecaoEleit.Text = ""
            TxtReservista.Text = ""
            ' Salary defaults to text with a comma decimal separator and is stored back as the
            ' box's text.
            TxtSalario.Text = "0,00"
            CbTipoSal.SelectedIndex = 0
            CbCategoria.SelectedIndex = 0

            TxtNomeDep1.Text = ""
            TxtCpfDep1.Text = ""
            OptMascDep1.Checked = True
            CboParentDep1.SelectedIndex = 0
            TxtCartorioDep1.Text = ""
            TxtLivroDep1.Text = ""
            TxtFolhaDep1.Text = ""
            TxtMatriculaDep1.Text = ""
            TxtLocalNascDep1.Text = ""
            TxtUfNascDep1.Text = "RS"

            TxtNomeDep2.Text = ""
            TxtCpfDep2.Text = ""
            OptMascDep2.Checked = True
            CboParentDep2.SelectedIndex = 0
            TxtCartorioDep2.Text = ""
            TxtLivroDep2.Text = ""
            TxtFolhaDep2.Text = ""
            TxtMatriculaDep2.Text = ""
            TxtLocalNascDep2.Text = ""
            TxtUfNascDep2.Text = "RS"

            TxtNomeDep3.Text = ""
            TxtCpfDep3.Text = ""
            OptMascDep3.Checked = True
            CboParentDep3.SelectedIndex = 0
            TxtCartorioDep3.Text = ""
            TxtLivroDep3.Text = ""
            TxtFolhaDep3.Text = ""
            TxtMatriculaDep3.Text = ""
            TxtLocalNascDep3.Text = ""
            TxtUfNascDep3.Text = "RS"

            TxtCatCnh.Text = ""

            DtAdmissao.Text = DtAdmissao.MaskFull
            DtCnh.Text = DtCnh.MaskFull
            DtCtps.Text = DtCtps.MaskFull
            DtIdentidade.Text = DtIdentidade.MaskFull
            DtNascDep1.Text = DtNascDep1.MaskFull
            DtNascDep2.Text = DtNascDep2.MaskFull
            DtNascDep3.Text = DtNascDep3.MaskFull
            DtNascimento.Text = DtNascimento.MaskFull
            DtOrgaoClasse.Text = DtOrgaoClasse.MaskFull
            DtPis.Text = DtPis.MaskFull
            DtNascConjuge.Text = DtNascConjuge.MaskFull

            ' These check boxes get an explicit state only in this branch. In edit mode they are
            ' set from the row, and only in one direction.
            ChkBenSeg.CheckState = CheckState.Unchecked

            TxtSindicato.Text = ""
            TxtFuncao.Text = ""
            TxtHorario.Text = ""
            TxtObs.Text = ""

            ' Prazo1, Prazo2 and the time card number start as the text "00", and Save writes them
            ' as text too.
            TxtPrazo1.Text = "00"
            TxtPrazo2.Text = "00"

            TxtCartaoPonto.Text = "00"

            ' Advance payment starts checked for a new hire. Load can only clear this box, so the
            ' checked state is the assumed default.
            ChkRecebeAdt.CheckState = CheckState.Checked

        Else
            'Carregar Dados Funcionário
            If Abre_Conexão() Then

                Dim Cmd As OleDbCommand
                Cmd = CN.CreateCommand

                ' OleDb binds "?" placeholders by position, so the "?" name given to AddWithValue
                ' is only a label.
                Cmd.CommandText = "Select * From Func WHERE ID_Func = ?"
                Cmd.Parameters.AddWithValue("?", vp_IDFunc)

                Dim Dr As OleDbDataReader

                Dr = Cmd.ExecuteReader

                ' The row is read before HasRows is tested. If no row has this ID, Read returns
                ' False, HasRows is False, and the whole copy is skipped.
                Dr.Read()

                If Dr.HasRows Then

                    ' Each column is converted straight to text. The row must therefore hold a
                    ' value in every column read here, because converting a DBNull to String
                    ' throws an InvalidCastException.
                    TxtNome.Text = Dr.Item("NomeFunc")

                    ' Anything other than "M" selects female, which mirrors Save, where the sex is
                    ' written as "M" or "F".
                    If Dr.Item("Sexo") = "M" Then
                        OptMasculino.Checked = True
                    Else
                        OptFeminino.Checked = True
                    End If

                    TxtCPF.Text = Dr.Item("CPF")
                    TxtPIS.Text = Dr.Item("PIS")
                    ' Dates go into the masked boxes as the text Save took from those same boxes,
                    ' so the stored form must still fit each box's mask.
                    DtPis.Text = Dr.Item("DataPis")
                    TxtIdentidade.Text = Dr.Item("RG")
                    TxtOrgaoEmissorIdent.Text = Dr.Item("OrgaoRG")
                    DtIdentidade.Text = Dr.Item("DataRG")
                    TxtCtps.Text = Dr.Item("CTPS")
                    TxtSerieCtps.Text = Dr.Item("SerieCtps")
                    TxtUfCtps.Text = Dr.Item("UFCtps")
                    TxtRegOrgaoClasse.Text = Dr.Item("RegOrgaoClasse")
                    TxtExpOrgaoClasse.Text = Dr.Item("OrgaoClasse")
                    DtOrgaoClasse.Text = Dr.Item("DataOrgaoClasse")
                    TxtCnh.Text = Dr.Item("CNH")
                    TxtExpeditorCnh.Text = Dr.Item("OrgaoCNH")
                    DtCnh.Text = Dr.Item("DataCnh")
                    TxtCatCnh.Text = Dr.Item("CatCnh")
                    DtNascimento.Text = Dr.Item("DataNasc")
                    TxtMunicNasc.Text = Dr.Item("MunicNasc")
                    TxtCodMunicNasc.Text = Dr.Item("CodMunicNasc")
                    TxtUfNasc.Text = Dr.Item("UFNasc")
                    ' Combos are restored by their text, not their index, because Save stores each
                    ' combo's Text.
                    CbNacion.Text = Dr.Item("Nacionalidade")
                    TxtNomePai.Text = Dr.Item("NomePai")
                    TxtNomeMae.Text = Dr.Item("NomeMae")
                    TxtEnd.Text = Dr.Item("Endereco")
                    TxtNumEnd.Text = Dr.Item("NumEnd")
                    TxtCep.Text = Dr.Item("CEP")
                    TxtComplEnd.Text = Dr.Item("Complemento")
                    TxtBairroEnd.Text = Dr.Item("Bairro")
                    TxtMunicEnd.Text = Dr.Item("MunicEnd")
                    TxtCodMunicEnd.Text = Dr.Item("CodMunicEnd")
                    TxtUfEnd.Text = Dr.Item("UfEnd")

                    ' Only the exact literal "Sim", which Save writes, ticks a deficiency box. Any
                    ' other value leaves the box in whatever state it already had, since nothing
                    ' here clears it.
                    If Dr.Item("DefFisica") = "Sim" Then
                        ChkDefFisica.Checked = True
                    End If

                    If Dr.Item("DefVisual") = "Sim" Then
                        ChkDefVisual.Checked = True
                    End If

                    If Dr.Item("DefAuditiva") = "Sim" Then
                        ChkDefAuditiva.Checked = True
                    End If

                    If Dr.Item("DefMental") = "Sim" Then
                        ChkDefMental.Checked = True
                    End If

                    If Dr.Item("DefIntelectual") = "Sim" Then
                        ChkDefIntelectual.Checked = True
                    End If

                    TxtFone.Text = Dr.Item("Fone")
                    TxtCelular.Text = Dr.Item("Celular")
                    TxtEmail.Text = Dr.Item("Email")
                    DtAdmissao.Text = Dr.Item("DataAdmissao")
                    CbDefReabilitado.Text = Dr.Item("Reabilitado")
                    CBPaisNasc.Text = Dr.Item("PaisNasc")
                    CbEstCivil.Text = Dr.Item("EstadoCivil")
                    CbRaca.Text = Dr.Item("Raca")
                    CbInstrucao.Text = Dr.Item("GrauInstrucao")
                    CbTipoLogradouro.Text = Dr.Item("TipoLogradouro")
                    DtCtps.Text = Dr.Item("DataCtps")
                    TxtUfIdent.Text = Dr.Item("UfIdent")
                    TxtTituloEleit.Text = Dr.Item("TituloEleit")
                    TxtZonaEleit.Text = Dr.Item("ZonaEleit")
                    TxtSecaoEleit.Text = Dr.Item("SecaoEleit")
                    TxtReservista.Text = Dr.Item("Reservista")
                    TxtSalario.Text = Dr.Item("Salario")
                    CbTipoSal.Text = Dr.Item("TipoSal")
                    CbCategoria.Text = Dr.Item("Categoria")

                    TxtNomeDep1.Text = Dr.Item("Dependente1_Nome")
                    TxtCpfDep1.Text = Dr.Item("Dependente1_CPF")
                    ' The three dependent blocks repeat the employee's pattern. Sex is "M" or else
                    ' female, and the column names differ only in the dependent number.
                    If Dr.Item("Dependente1_Sexo") = "M" Then
                        OptMascDep1.Checked = True
                    Else
                        OptFemDep1.Checked = True
                    End If
                    CboParentDep1.Text = Dr.Item("Dependente1_Parentesco")
                    TxtCartorioDep1.Text = Dr.Item("Dependente1_Cartorio")
                    TxtLivroDep1.Text = Dr.Item("Dependente1_Livro")
                    TxtFolhaDep1.Text = Dr.Item("Dependente1_Folha")
                    TxtMatriculaDep1.Text = Dr.Item("Dependente1_Matricula")
                    TxtLocalNascDep1.Text = Dr.Item("Dependente1_LocalNasc")
                    TxtUfNascDep1.Text = Dr.Item("Dependente1_UfNasc")
                    DtNascDep1.Text = Dr.Item("Dependente1_Nascim")

                    TxtNomeDep2.Text = Dr.Item("Dependente2_Nome")
                    TxtCpfDep2.Text = Dr.Item("Dependente2_CPF")
                    If Dr.Item("Dependente2_Sexo") = "M" Then
                        OptMascDep2.Checked = True
                    Else
                        OptFemDep2.Checked = True
                    End If
                    CboParentDep2.Text = Dr.Item("Dependente2_Parentesco")
                    TxtCartorioDep2.Text = Dr.Item("Dependente2_Cartorio")
                    TxtLivroDep2.Text = Dr.Item("Dependente2_Livro")
                    TxtFolhaDep2.Text = Dr.Item("Dependente2_Folha")
                    TxtMatriculaDep2.Text = Dr.Item("Dependente2_Matricula")
                    TxtLocalNascDep2.Text = Dr.Item("Dependente2_LocalNasc")
                    TxtUfNascDep2.Text = Dr.Item("Dependente2_UfNasc")
                    DtNascDep2.Text = Dr.Item("Dependente2_Nascim")

                    TxtNomeDep3.Text = Dr.Item("Dependente3_Nome")
                    TxtCpfDep3.Text = Dr.Item("Dependente3_CPF")
                    If Dr.Item("Dependente3_Sexo") = "M" Then
                        OptMascDep3.Checked = True
                    Else
                        OptFemDep3.Checked = True
                    End If
                    CboParentDep3.Text = Dr.Item("Dependente3_Parentesco")
                    TxtCartorioDep3.Text = Dr.Item("Dependente3_Cartorio")
                    TxtLivroDep3.Text = Dr.Item("Dependente3_Livro")
                    TxtFolhaDep3.Text = Dr.Item("Dependente3_Folha")
                    TxtMatriculaDep3.Text = Dr.Item("Dependente3_Matricula")
                    TxtLocalNascDep3.Text = Dr.Item("Dependente3_LocalNasc")
                    TxtUfNascDep3.Text = Dr.Item("Dependente3_UfNasc")
                    DtNascDep3.Text = Dr.Item("Dependente3_Nascim")

                    ' BenSeg uses the upper-case pair "SIM"/"NÃO", unlike the deficiency columns,
                    ' and the literal must match the one Save writes for this column.
                    If Dr.Item("BenSeg") = "SIM" Then
                        ChkBenSeg.CheckState = CheckState.Checked
                    End If

                    TxtNomeConjuge.Text = Dr.Item("NomeConjuge")
                    DtNascConjuge.Text = Dr.Item("DtNascConjuge")

                    TxtSindicato.Text = Dr.Item("Sindicato")
                    TxtFuncao.Text = Dr.Item("Funcao")
                    TxtHorario.Text = Dr.Item("Horario")
                    TxtObs.Text = Dr.Item("Obs")

                    TxtPrazo1.Text = Dr.Item("Prazo1")
                    TxtPrazo2.Text = Dr.Item("Prazo2")

                    TxtCartaoPonto.Text = Dr.Item("NumCartaoPonto")

                    ' The logic is inverted compared with BenSeg. Only the exact "NÃO" clears the
                    ' box; any other stored value leaves it as it was.
                    If Dr.Item("RecebeADT") = "NÃO" Then
                        ChkRecebeAdt.CheckState = CheckState.Unchecked
                    End If

                End If

                ' The reader is closed before the connection it keeps busy. CN is then closed and
                ' disposed, so Save has to go through Abre_Conexão again, which it does.
                Dr.Close()
                CN.Close()
                CN.Dispose()
                Cmd.Dispose()

            End If

        End If

        ' Whichever mode ran, the form always opens on the first tab.
        TabControl1.SelectedTab = TabPage1

    End Sub

    ''' <summary>
    ''' Checks the name, the CPFs and the PIS, then stores the hire: an INSERT for Tag "NEW", else an
    ''' UPDATE of the row whose ID is vp_IDFunc. A blank CPF or PIS is allowed.
    ''' </summary>
    Private Sub BtnGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravar.Click
        ' Trim makes a name of only spaces count as blank.
        If Trim(TxtNome.Text) = "" Then
            Campo_Invalido("O nome do funcionário não pode ficar em branco!", TxtNome)
            Exit Sub
        End If
        Dim Cpfs() As MaskedTextBox = {TxtCPF, TxtCpfDep1, TxtCpfDep2, TxtCpfDep3}
        Dim NomesCpf() As String = {"funcionário", "dependente 1", "dependente 2", "dependente 3"}
        For I As Integer = 0 To Cpfs.Length - 1
            ' A box whose converted text is empty is skipped; only non-empty values go to
            ' Calc_CPF. The loop stops at the first failure, checking the employee, then
            ' dependents 1 to 3. For example, a valid employee CPF with a bad CPF for dependent 2
            ' reports "dependente 2" and focuses that box.
            If Fg_ConvNumero(Cpfs(I).Text) <> "" AndAlso Not Calc_CPF(Fg_ConvNumero(Cpfs(I).Text)) Then
                Campo_Invalido("O CPF do " & NomesCpf(I) & " é inválido!", Cpfs(I))
                Exit Sub
            End If
        Next
        ' The PIS gets the same rule: blank passes, and a non-empty value must satisfy Calc_PIS
        ' before anything is written.
        If Fg_ConvNumero(TxtPIS.Text) <> "" AndAlso Not Calc_PIS(Fg_ConvNumero(TxtPIS.Text)) Then
            Campo_Invalido("O PIS do funcionário é inválido!", TxtPIS)
            Exit Sub
        End If

        ' If the connection cannot be opened, the save does nothing and the form stays open with
        ' its entries.
        If Abre_Conexão() Then
            Try
                Dim Cmd As OleDbCommand = CN.CreateCommand
                ' Each value goes with its column; the "?" bind in the order the values are added.
                Dim Colunas As New List(Of String)
                ' Appending the column name and its parameter in one call keeps the two lists the
                ' same length and in the same order. The SQL built below relies on that, because
                ' each "?" is generated from Colunas.
                Dim Campo = Sub(Coluna As String, Valor As Object)
                                Colunas.Add(Coluna)
                                Cmd.Parameters.AddWithValue("@" & Coluna, Valor)
                            End Sub
                Campo("NomeFunc", TxtNome.Text)
                ' IIf evaluates both branches, which is harmless here because both are constants.
                ' The result is stored as "M" or "F", which Load tests against "M".
                Campo("Sexo", IIf(OptMasculino.Checked, "M", "F"))
                Campo("CPF", TxtCPF.Text)
                Campo("PIS", TxtPIS.Text)
                Campo("DataPis", DtPis.Text)
                Campo("RG", TxtIdentidade.Text)
                Campo("OrgaoRG", TxtOrgaoEmissorIdent.Text)
                Campo("DataRG", DtIdentidade.Text)
                Campo("CTPS", TxtCtps.Text)
                Campo("SerieCtps", TxtSerieCtps.Text)
                Campo("UFCtps", TxtUfCtps.Text)
                Campo("RegOrgaoClasse", TxtRegOrgaoClasse.Text)
                Campo("OrgaoClasse", TxtExpOrgaoClasse.Text)
                Campo("DataOrgaoClasse", DtOrgaoClasse.Text)
                Campo("CNH", TxtCnh.Text)
                Campo("OrgaoCNH", TxtExpeditorCnh.Text)
                Campo("DataCnh", DtCnh.Text)
                Campo("CatCnh", TxtCatCnh.Text)
                Campo("DataNasc", DtNascimento.Text)
                Campo("MunicNasc", TxtMunicNasc.Text)
                Campo("CodMunicNasc", TxtCodMunicNasc.Text)
                Campo("UFNasc", TxtUfNasc.Text)
                Campo("Nacionalidade", CbNacion.Text)
                Campo("NomePai", TxtNomePai.Text)
                Campo("NomeMae", TxtNomeMae.Text)
                Campo("Endereco", TxtEnd.Text)
                Campo("NumEnd", TxtNumEnd.Text)
                Campo("CEP", TxtCep.Text)
                Campo("Complemento", TxtComplEnd.Text)
                Campo("Bairro", TxtBairroEnd.Text)
                Campo("MunicEnd", TxtMunicEnd.Text)
                Campo("CodMunicEnd", TxtCodMunicEnd.Text)
                Campo("UfEnd", TxtUfEnd.Text)
                ' Deficiency flags are stored as "Sim"/"Não" in mixed case, matching Load's test
                ' for "Sim".
                Campo("DefFisica", IIf(ChkDefFisica.Checked, "Sim", "Não"))
                Campo("DefVisual", IIf(ChkDefVisual.Checked, "Sim", "Não"))
                Campo("DefAuditiva", IIf(ChkDefAuditiva.Checked, "Sim", "Não"))
                Campo("DefMental", IIf(ChkDefMental.Checked, "Sim", "Não"))
                Campo("DefIntelectual", IIf(ChkDefIntelectual.Checked, "Sim", "Não"))
                Campo("Fone", TxtFone.Text)
                Campo("Celular", TxtCelular.Text)
                Campo("Email", TxtEmail.Text)
                Campo("DataAdmissao", DtAdmissao.Text)
                Campo("Reabilitado", CbDefReabilitado.Text)
                Campo("PaisNasc", CBPaisNasc.Text)
                Campo("EstadoCivil", CbEstCivil.Text)
                Campo("Raca", CbRaca.Text)
                Campo("GrauInstrucao", CbInstrucao.Text)
                Campo("TipoLogradouro", CbTipoLogradouro.Text)
                Campo("DataCtps", DtCtps.Text)
                Campo("UfIdent", TxtUfIdent.Text)
                Campo("TituloEleit", TxtTituloEleit.Text)
                Campo("ZonaEleit", TxtZonaEleit.Text)
                Campo("SecaoEleit", TxtSecaoEleit.Text)
                Campo("Reservista", TxtReservista.Text)
                Campo("Salario", TxtSalario.Text)
                Campo("TipoSal", CbTipoSal.Text)
                Campo("Categoria", CbCategoria.Text)
                ' The dependent columns are added in the same order Load reads them. Only the
                ' order of Campo calls matters for binding; Load's order has no effect on it.
                Campo("Dependente1_Nome", TxtNomeDep1.Text)
                Campo("Dependente1_CPF", TxtCpfDep1.Text)
                Campo("Dependente1_Sexo", IIf(OptMascDep1.Checked, "M", "F"))
                Campo("Dependente1_Parentesco", CboParentDep1.Text)
                Campo("Dependente1_Cartorio", TxtCartorioDep1.Text)
                Campo("Dependente1_Livro", TxtLivroDep1.Text)
                Campo("Dependente1_Folha", TxtFolhaDep1.Text)
                Campo("Dependente1_Matricula", TxtMatriculaDep1.Text)
                Campo("Dependente1_LocalNasc", TxtLocalNascDep1.Text)
                Campo("Dependente1_UfNasc", TxtUfNascDep1.Text)
                Campo("Dependente1_Nascim", DtNascDep1.Text)
                Campo("Dependente2_Nome", TxtNomeDep2.Text)
                Campo("Dependente2_CPF", TxtCpfDep2.Text)
                Campo("Dependente2_Sexo", IIf(OptMascDep2.Checked, "M", "F"))
                Campo("Dependente2_Parentesco", CboParentDep2.Text)
                Campo("Dependente2_Cartorio", TxtCartorioDep2.Text)
                Campo("Dependente2_Livro", TxtLivroDep2.Text)
                Campo("Dependente2_Folha", TxtFolhaDep2.Text)
                Campo("Dependente2_Matricula", TxtMatriculaDep2.Text)
                Campo("Dependente2_LocalNasc", TxtLocalNascDep2.Text)
                Campo("Dependente2_UfNasc", TxtUfNascDep2.Text)
                Campo("Dependente2_Nascim", DtNascDep2.Text)
                Campo("Dependente3_Nome", TxtNomeDep3.Text)
                Campo("Dependente3_CPF", TxtCpfDep3.Text)
                Campo("Dependente3_Sexo", IIf(OptMascDep3.Checked, "M", "F"))
                Campo("Dependente3_Parentesco", CboParentDep3.Text)
                Campo("Dependente3_Cartorio", TxtCartorioDep3.Text)
                Campo("Dependente3_Livro", TxtLivroDep3.Text)
                Campo("Dependente3_Folha", TxtFolhaDep3.Text)
                Campo("Dependente3_Matricula", TxtMatriculaDep3.Text)
                Campo("Dependente3_LocalNasc", TxtLocalNascDep3.Text)
                Campo("Dependente3_UfNasc", TxtUfNascDep3.Text)
                Campo("Dependente3_Nascim", DtNascDep3.Text)
                ' BenSeg and RecebeADT use the upper-case pair "SIM"/"NÃO". Load tests BenSeg for
                ' "SIM" and RecebeADT for "NÃO".
                Campo("BenSeg", IIf(ChkBenSeg.Checked, "SIM", "NÃO"))
                Campo("NomeConjuge", TxtNomeConjuge.Text)
                Campo("DtNascConjuge", DtNascConjuge.Text)
                Campo("Sindicato", TxtSindicato.Text)
                Campo("Funcao", TxtFuncao.Text)
                Campo("Horario", TxtHorario.Text)
                Campo("Obs", TxtObs.Text)
                Campo("Prazo1", TxtPrazo1.Text)
                Campo("Prazo2", TxtPrazo2.Text)
                Campo("NumCartaoPonto", TxtCartaoPonto.Text)
                Campo("RecebeADT", IIf(ChkRecebeAdt.Checked, "SIM", "NÃO"))
                If Me.Tag = "NEW" Then
                    ' Emits one "?" per column. With only NomeFunc and Sexo, for example, it would
                    ' read "INSERT INTO Func (NomeFunc, Sexo) VALUES (?, ?)". ID_Func is not in
                    ' the list, so its value is left to the table.
                    Cmd.CommandText = "INSERT INTO Func (" & String.Join(", ", Colunas) & ") VALUES (" & String.Join(", ", Colunas.Select(Function(Coluna) "?")) & ")"
                Else
                    ' Joining with " = ?, " and then appending " = ?" gives each column its own
                    ' placeholder. With NomeFunc and Sexo it would read "UPDATE Func SET NomeFunc
                    ' = ?, Sexo = ? WHERE ID_Func = ?". The ID is added after every column value,
                    ' so it binds to the final WHERE placeholder.
                    Cmd.CommandText = "UPDATE Func SET " & String.Join(" = ?, ", Colunas) & " = ? WHERE ID_Func = ?"
                    Cmd.Parameters.AddWithValue("@ID_Func", vp_IDFunc)
                End If
                ' The affected row count is not checked. An UPDATE whose ID matches no row changes
                ' nothing, and the form still closes.
                Cmd.ExecuteNonQuery()
                CN.Close()
                Cmd.Dispose()
                ' The form closes only after the statement succeeds. Any exception skips this
                ' line, so the entries stay on screen for another try.
                Call BtnSair_Click(sender, e)
            Catch ex As Exception
                ' ex.ToString shows the exception type, message and stack trace in the dialog.
                MessageBox.Show("Ocorreu um erro: " & ex.ToString, "Módulo Admissão RalviZa", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Finally
                ' On success CN is already closed at this point. This test covers only the error
                ' path, where the exception can leave it open.
                If CN.State = ConnectionState.Open Then CN.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Names the field that failed a check and puts the focus on it, on its own tab.
    ''' </summary>
    Private Sub Campo_Invalido(ByVal Mensagem As String, ByVal Campo As Control)
        ' The search for the tab climbs the Parent chain, so it works for fields nested inside
        ' group boxes or panels on a page. Every control passed in must sit on a TabPage.
        ' Otherwise the walk passes the form, reaches Nothing and fails with a
        ' NullReferenceException.
        MsgBox(Mensagem, MsgBoxStyle.Exclamation, "Módulo Admissão RalviZa")
        Dim Pagina As Control = Campo
        Do Until TypeOf Pagina Is TabPage
            Pagina = Pagina.Parent
        Loop
        ' The tab is switched before focusing because a control on a hidden page cannot take
        ' focus. Pagina is typed as Control and narrowed to TabPage implicitly.
        TabControl1.SelectedTab = Pagina
        Campo.Select()
    End Sub

    ''' <summary>
    ''' Close only hides a modal form, so it is disposed too: the next opening starts from the designer
    ''' state.
    ''' </summary>
    Private Sub BtnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSair.Click
        ' This is reached from the exit button, from Escape, and from Save after a successful
        ' write.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Tag is set before ShowDialog so it is in place while the search form runs. ShowDialog blocks
    ''' until that form closes.
    ''' </summary>
    Private Sub BtnPesqMunicNasc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPesqMunicNasc.Click
        ' The search fills the group its Tag names.
        FrmPesqMunic.Tag = "Nasc"
        FrmPesqMunic.ShowDialog()
    End Sub

    ''' <summary>
    ''' This works like the birthplace search, but the "End" tag points the search at the address
    ''' group.
    ''' </summary>
    Private Sub BtnPesqMunicEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPesqMunicEnd.Click
        FrmPesqMunic.Tag = "End"
        FrmPesqMunic.ShowDialog()
    End Sub

    ''' <summary>
    ''' F4 in the municipality box opens the same search as its button. The handler does not use the
    ''' sender or event args it is given.
    ''' </summary>
    Private Sub TxtMunicNasc_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtMunicNasc.KeyDown
        If e.KeyCode = Keys.F4 Then Call BtnPesqMunicNasc_Click(sender, e)
    End Sub

    Private Sub TxtMunicEnd_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles TxtMunicEnd.KeyDown
        If e.KeyCode = Keys.F4 Then Call BtnPesqMunicEnd_Click(sender, e)
    End Sub

End Class
