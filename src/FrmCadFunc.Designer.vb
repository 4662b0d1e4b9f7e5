Partial Class FrmCadFunc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.OptMasculino = New System.Windows.Forms.RadioButton()
        Me.OptFeminino = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CbEstCivil = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CbRaca = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CbInstrucao = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DtNascimento = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtMunicNasc = New System.Windows.Forms.TextBox()
        Me.BtnPesqMunicNasc = New System.Windows.Forms.Button()
        Me.TxtCodMunicNasc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtUfNasc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CBPaisNasc = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CbNacion = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtNomeMae = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtNomePai = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtNomeConjuge = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.DtNascConjuge = New System.Windows.Forms.MaskedTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCPF = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtPIS = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DtPis = New System.Windows.Forms.MaskedTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtIdentidade = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtOrgaoEmissorIdent = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtUfIdent = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.DtIdentidade = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtCtps = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtSerieCtps = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtUfCtps = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.DtCtps = New System.Windows.Forms.MaskedTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TxtTituloEleit = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TxtZonaEleit = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TxtSecaoEleit = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TxtReservista = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtRegOrgaoClasse = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtExpOrgaoClasse = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DtOrgaoClasse = New System.Windows.Forms.MaskedTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtCnh = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtExpeditorCnh = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DtCnh = New System.Windows.Forms.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtCatCnh = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CbTipoLogradouro = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtEnd = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TxtNumEnd = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TxtComplEnd = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TxtBairroEnd = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TxtCep = New System.Windows.Forms.MaskedTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TxtMunicEnd = New System.Windows.Forms.TextBox()
        Me.BtnPesqMunicEnd = New System.Windows.Forms.Button()
        Me.TxtCodMunicEnd = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TxtUfEnd = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TxtFone = New System.Windows.Forms.MaskedTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TxtCelular = New System.Windows.Forms.MaskedTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ChkDefFisica = New System.Windows.Forms.CheckBox()
        Me.ChkDefVisual = New System.Windows.Forms.CheckBox()
        Me.ChkDefAuditiva = New System.Windows.Forms.CheckBox()
        Me.ChkDefMental = New System.Windows.Forms.CheckBox()
        Me.ChkDefIntelectual = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CbDefReabilitado = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TxtNomeDep1 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TxtCpfDep1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.DtNascDep1 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.OptMascDep1 = New System.Windows.Forms.RadioButton()
        Me.OptFemDep1 = New System.Windows.Forms.RadioButton()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.CboParentDep1 = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TxtCartorioDep1 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TxtLivroDep1 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TxtFolhaDep1 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TxtMatriculaDep1 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TxtLocalNascDep1 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TxtUfNascDep1 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TxtNomeDep2 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TxtCpfDep2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.DtNascDep2 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.OptMascDep2 = New System.Windows.Forms.RadioButton()
        Me.OptFemDep2 = New System.Windows.Forms.RadioButton()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.CboParentDep2 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TxtCartorioDep2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TxtLivroDep2 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TxtFolhaDep2 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TxtMatriculaDep2 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TxtLocalNascDep2 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TxtUfNascDep2 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TxtNomeDep3 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TxtCpfDep3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.DtNascDep3 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.OptMascDep3 = New System.Windows.Forms.RadioButton()
        Me.OptFemDep3 = New System.Windows.Forms.RadioButton()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.CboParentDep3 = New System.Windows.Forms.ComboBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TxtCartorioDep3 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TxtLivroDep3 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TxtFolhaDep3 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TxtMatriculaDep3 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TxtLocalNascDep3 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TxtUfNascDep3 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TxtHorario = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TxtPrazo1 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtPrazo2 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TxtCartaoPonto = New System.Windows.Forms.TextBox()
        Me.ChkRecebeAdt = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TxtObs = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.DtAdmissao = New System.Windows.Forms.MaskedTextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TxtFuncao = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtSindicato = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TxtSalario = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CbTipoSal = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CbCategoria = New System.Windows.Forms.ComboBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.ChkBenSeg = New System.Windows.Forms.CheckBox()
        Me.BtnGravar = New System.Windows.Forms.Button()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(736, 480)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(728, 454)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dados pessoais"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtNome)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CbEstCivil)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.CbRaca)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CbInstrucao)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(716, 97)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados pessoais"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome"
        '
        'TxtNome
        '
        Me.TxtNome.Location = New System.Drawing.Point(10, 33)
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(420, 20)
        Me.TxtNome.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.OptMasculino)
        Me.GroupBox4.Controls.Add(Me.OptFeminino)
        Me.GroupBox4.Location = New System.Drawing.Point(440, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(150, 38)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sexo"
        '
        'OptMasculino
        '
        Me.OptMasculino.AutoSize = True
        Me.OptMasculino.Location = New System.Drawing.Point(8, 15)
        Me.OptMasculino.Name = "OptMasculino"
        Me.OptMasculino.Size = New System.Drawing.Size(73, 17)
        Me.OptMasculino.TabIndex = 0
        Me.OptMasculino.TabStop = True
        Me.OptMasculino.Text = "Masculino"
        Me.OptMasculino.UseVisualStyleBackColor = True
        '
        'OptFeminino
        '
        Me.OptFeminino.AutoSize = True
        Me.OptFeminino.Location = New System.Drawing.Point(82, 15)
        Me.OptFeminino.Name = "OptFeminino"
        Me.OptFeminino.Size = New System.Drawing.Size(67, 17)
        Me.OptFeminino.TabIndex = 1
        Me.OptFeminino.TabStop = True
        Me.OptFeminino.Text = "Feminino"
        Me.OptFeminino.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Estado civil"
        '
        'CbEstCivil
        '
        Me.CbEstCivil.FormattingEnabled = True
        Me.CbEstCivil.Items.AddRange(New Object() {"Solteiro(a)", "Casado(a)", "Divorciado(a)", "Separado(a)", "Viúvo(a)", "União estável", "Outros"})
        Me.CbEstCivil.Location = New System.Drawing.Point(10, 71)
        Me.CbEstCivil.Name = "CbEstCivil"
        Me.CbEstCivil.Size = New System.Drawing.Size(140, 21)
        Me.CbEstCivil.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(160, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Raça/cor"
        '
        'CbRaca
        '
        Me.CbRaca.FormattingEnabled = True
        Me.CbRaca.Items.AddRange(New Object() {"Branca", "Preta", "Parda", "Amarela", "Indígena", "Não informada"})
        Me.CbRaca.Location = New System.Drawing.Point(160, 71)
        Me.CbRaca.Name = "CbRaca"
        Me.CbRaca.Size = New System.Drawing.Size(130, 21)
        Me.CbRaca.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Grau de instrução"
        '
        'CbInstrucao
        '
        Me.CbInstrucao.FormattingEnabled = True
        Me.CbInstrucao.Items.AddRange(New Object() {"Ensino médio completo", "Analfabeto", "Até o 5º ano incompleto", "5º ano completo", "Do 6º ao 9º ano incompleto", "Ensino fundamental completo", "Ensino médio incompleto", "Superior incompleto", "Superior completo", "Pós-graduação", "Mestrado", "Doutorado"})
        Me.CbInstrucao.Location = New System.Drawing.Point(300, 71)
        Me.CbInstrucao.Name = "CbInstrucao"
        Me.CbInstrucao.Size = New System.Drawing.Size(220, 21)
        Me.CbInstrucao.TabIndex = 8
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.DtNascimento)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TxtMunicNasc)
        Me.GroupBox2.Controls.Add(Me.BtnPesqMunicNasc)
        Me.GroupBox2.Controls.Add(Me.TxtCodMunicNasc)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TxtUfNasc)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.CBPaisNasc)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CbNacion)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TxtNomeMae)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TxtNomePai)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 109)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(716, 137)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Nascimento e filiação"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Data de nascimento"
        '
        'DtNascimento
        '
        Me.DtNascimento.Location = New System.Drawing.Point(10, 33)
        Me.DtNascimento.Mask = "00/00/0000"
        Me.DtNascimento.Name = "DtNascimento"
        Me.DtNascimento.Size = New System.Drawing.Size(80, 20)
        Me.DtNascimento.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(135, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(202, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Município de nascimento / código"
        '
        'TxtMunicNasc
        '
        Me.TxtMunicNasc.Location = New System.Drawing.Point(135, 33)
        Me.TxtMunicNasc.Name = "TxtMunicNasc"
        Me.TxtMunicNasc.Size = New System.Drawing.Size(220, 20)
        Me.TxtMunicNasc.TabIndex = 3
        '
        'BtnPesqMunicNasc
        '
        Me.BtnPesqMunicNasc.Location = New System.Drawing.Point(357, 33)
        Me.BtnPesqMunicNasc.Name = "BtnPesqMunicNasc"
        Me.BtnPesqMunicNasc.Size = New System.Drawing.Size(30, 22)
        Me.BtnPesqMunicNasc.TabIndex = 4
        Me.BtnPesqMunicNasc.Text = "F4"
        Me.BtnPesqMunicNasc.UseVisualStyleBackColor = True
        '
        'TxtCodMunicNasc
        '
        Me.TxtCodMunicNasc.Location = New System.Drawing.Point(389, 33)
        Me.TxtCodMunicNasc.Name = "TxtCodMunicNasc"
        Me.TxtCodMunicNasc.Size = New System.Drawing.Size(70, 20)
        Me.TxtCodMunicNasc.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(469, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "UF"
        '
        'TxtUfNasc
        '
        Me.TxtUfNasc.Location = New System.Drawing.Point(469, 33)
        Me.TxtUfNasc.Name = "TxtUfNasc"
        Me.TxtUfNasc.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfNasc.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "País de nascimento"
        '
        'CBPaisNasc
        '
        Me.CBPaisNasc.FormattingEnabled = True
        Me.CBPaisNasc.Items.AddRange(New Object() {"Brasil", "Argentina", "Uruguai", "Paraguai", "Chile", "Bolívia", "Peru", "Outro"})
        Me.CBPaisNasc.Location = New System.Drawing.Point(10, 73)
        Me.CBPaisNasc.Name = "CBPaisNasc"
        Me.CBPaisNasc.Size = New System.Drawing.Size(150, 21)
        Me.CBPaisNasc.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(170, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Nacionalidade"
        '
        'CbNacion
        '
        Me.CbNacion.FormattingEnabled = True
        Me.CbNacion.Items.AddRange(New Object() {"Brasileira", "Naturalizada brasileira", "Argentina", "Uruguaia", "Paraguaia", "Outra"})
        Me.CbNacion.Location = New System.Drawing.Point(170, 73)
        Me.CbNacion.Name = "CbNacion"
        Me.CbNacion.Size = New System.Drawing.Size(170, 21)
        Me.CbNacion.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 97)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Nome da mãe"
        '
        'TxtNomeMae
        '
        Me.TxtNomeMae.Location = New System.Drawing.Point(10, 112)
        Me.TxtNomeMae.Name = "TxtNomeMae"
        Me.TxtNomeMae.Size = New System.Drawing.Size(340, 20)
        Me.TxtNomeMae.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(360, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Nome do pai"
        '
        'TxtNomePai
        '
        Me.TxtNomePai.Location = New System.Drawing.Point(360, 112)
        Me.TxtNomePai.Name = "TxtNomePai"
        Me.TxtNomePai.Size = New System.Drawing.Size(340, 20)
        Me.TxtNomePai.TabIndex = 15
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label22)
        Me.GroupBox15.Controls.Add(Me.TxtNomeConjuge)
        Me.GroupBox15.Controls.Add(Me.Label29)
        Me.GroupBox15.Controls.Add(Me.DtNascConjuge)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 252)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Cônjuge"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(97, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Nome do cônjuge"
        '
        'TxtNomeConjuge
        '
        Me.TxtNomeConjuge.Location = New System.Drawing.Point(10, 33)
        Me.TxtNomeConjuge.Name = "TxtNomeConjuge"
        Me.TxtNomeConjuge.Size = New System.Drawing.Size(420, 20)
        Me.TxtNomeConjuge.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(440, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Data de nascimento"
        '
        'DtNascConjuge
        '
        Me.DtNascConjuge.Location = New System.Drawing.Point(440, 33)
        Me.DtNascConjuge.Mask = "00/00/0000"
        Me.DtNascConjuge.Name = "DtNascConjuge"
        Me.DtNascConjuge.Size = New System.Drawing.Size(80, 20)
        Me.DtNascConjuge.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(728, 454)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Documentos"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label2)
        Me.GroupBox14.Controls.Add(Me.TxtCPF)
        Me.GroupBox14.Controls.Add(Me.Label3)
        Me.GroupBox14.Controls.Add(Me.TxtPIS)
        Me.GroupBox14.Controls.Add(Me.Label20)
        Me.GroupBox14.Controls.Add(Me.DtPis)
        Me.GroupBox14.Controls.Add(Me.Label19)
        Me.GroupBox14.Controls.Add(Me.TxtIdentidade)
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.TxtOrgaoEmissorIdent)
        Me.GroupBox14.Controls.Add(Me.Label17)
        Me.GroupBox14.Controls.Add(Me.TxtUfIdent)
        Me.GroupBox14.Controls.Add(Me.Label47)
        Me.GroupBox14.Controls.Add(Me.DtIdentidade)
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.TxtCtps)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.TxtSerieCtps)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Controls.Add(Me.TxtUfCtps)
        Me.GroupBox14.Controls.Add(Me.Label48)
        Me.GroupBox14.Controls.Add(Me.DtCtps)
        Me.GroupBox14.Controls.Add(Me.Label52)
        Me.GroupBox14.Controls.Add(Me.TxtTituloEleit)
        Me.GroupBox14.Controls.Add(Me.Label51)
        Me.GroupBox14.Controls.Add(Me.TxtZonaEleit)
        Me.GroupBox14.Controls.Add(Me.Label50)
        Me.GroupBox14.Controls.Add(Me.TxtSecaoEleit)
        Me.GroupBox14.Controls.Add(Me.Label49)
        Me.GroupBox14.Controls.Add(Me.TxtReservista)
        Me.GroupBox14.Controls.Add(Me.Label23)
        Me.GroupBox14.Controls.Add(Me.TxtRegOrgaoClasse)
        Me.GroupBox14.Controls.Add(Me.Label25)
        Me.GroupBox14.Controls.Add(Me.TxtExpOrgaoClasse)
        Me.GroupBox14.Controls.Add(Me.Label24)
        Me.GroupBox14.Controls.Add(Me.DtOrgaoClasse)
        Me.GroupBox14.Controls.Add(Me.Label28)
        Me.GroupBox14.Controls.Add(Me.TxtCnh)
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.TxtExpeditorCnh)
        Me.GroupBox14.Controls.Add(Me.Label26)
        Me.GroupBox14.Controls.Add(Me.DtCnh)
        Me.GroupBox14.Controls.Add(Me.Label21)
        Me.GroupBox14.Controls.Add(Me.TxtCatCnh)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(716, 210)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Documentos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "CPF"
        '
        'TxtCPF
        '
        Me.TxtCPF.Location = New System.Drawing.Point(10, 33)
        Me.TxtCPF.Mask = "000.000.000-00"
        Me.TxtCPF.Name = "TxtCPF"
        Me.TxtCPF.Size = New System.Drawing.Size(100, 20)
        Me.TxtCPF.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(120, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "PIS"
        '
        'TxtPIS
        '
        Me.TxtPIS.Location = New System.Drawing.Point(120, 33)
        Me.TxtPIS.Name = "TxtPIS"
        Me.TxtPIS.Size = New System.Drawing.Size(100, 20)
        Me.TxtPIS.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(230, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Data do PIS"
        '
        'DtPis
        '
        Me.DtPis.Location = New System.Drawing.Point(230, 33)
        Me.DtPis.Mask = "00/00/0000"
        Me.DtPis.Name = "DtPis"
        Me.DtPis.Size = New System.Drawing.Size(80, 20)
        Me.DtPis.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(320, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 13)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "RG"
        '
        'TxtIdentidade
        '
        Me.TxtIdentidade.Location = New System.Drawing.Point(320, 33)
        Me.TxtIdentidade.Name = "TxtIdentidade"
        Me.TxtIdentidade.Size = New System.Drawing.Size(110, 20)
        Me.TxtIdentidade.TabIndex = 7
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(440, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(84, 13)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Órgão emissor"
        '
        'TxtOrgaoEmissorIdent
        '
        Me.TxtOrgaoEmissorIdent.Location = New System.Drawing.Point(440, 33)
        Me.TxtOrgaoEmissorIdent.Name = "TxtOrgaoEmissorIdent"
        Me.TxtOrgaoEmissorIdent.Size = New System.Drawing.Size(80, 20)
        Me.TxtOrgaoEmissorIdent.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(534, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "UF"
        '
        'TxtUfIdent
        '
        Me.TxtUfIdent.Location = New System.Drawing.Point(534, 33)
        Me.TxtUfIdent.Name = "TxtUfIdent"
        Me.TxtUfIdent.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfIdent.TabIndex = 11
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(579, 18)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(97, 13)
        Me.Label47.TabIndex = 12
        Me.Label47.Text = "Data de emissão"
        '
        'DtIdentidade
        '
        Me.DtIdentidade.Location = New System.Drawing.Point(579, 33)
        Me.DtIdentidade.Mask = "00/00/0000"
        Me.DtIdentidade.Name = "DtIdentidade"
        Me.DtIdentidade.Size = New System.Drawing.Size(80, 20)
        Me.DtIdentidade.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "CTPS"
        '
        'TxtCtps
        '
        Me.TxtCtps.Location = New System.Drawing.Point(10, 71)
        Me.TxtCtps.Name = "TxtCtps"
        Me.TxtCtps.Size = New System.Drawing.Size(100, 20)
        Me.TxtCtps.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(120, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Série"
        '
        'TxtSerieCtps
        '
        Me.TxtSerieCtps.Location = New System.Drawing.Point(120, 71)
        Me.TxtSerieCtps.Name = "TxtSerieCtps"
        Me.TxtSerieCtps.Size = New System.Drawing.Size(60, 20)
        Me.TxtSerieCtps.TabIndex = 17
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(190, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "UF"
        '
        'TxtUfCtps
        '
        Me.TxtUfCtps.Location = New System.Drawing.Point(190, 71)
        Me.TxtUfCtps.Name = "TxtUfCtps"
        Me.TxtUfCtps.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfCtps.TabIndex = 19
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(235, 56)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(78, 13)
        Me.Label48.TabIndex = 20
        Me.Label48.Text = "Data da CTPS"
        '
        'DtCtps
        '
        Me.DtCtps.Location = New System.Drawing.Point(235, 71)
        Me.DtCtps.Mask = "00/00/0000"
        Me.DtCtps.Name = "DtCtps"
        Me.DtCtps.Size = New System.Drawing.Size(80, 20)
        Me.DtCtps.TabIndex = 21
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(10, 94)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(109, 13)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "Título de eleitor"
        '
        'TxtTituloEleit
        '
        Me.TxtTituloEleit.Location = New System.Drawing.Point(10, 109)
        Me.TxtTituloEleit.Name = "TxtTituloEleit"
        Me.TxtTituloEleit.Size = New System.Drawing.Size(120, 20)
        Me.TxtTituloEleit.TabIndex = 23
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(140, 94)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 13)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = "Zona"
        '
        'TxtZonaEleit
        '
        Me.TxtZonaEleit.Location = New System.Drawing.Point(140, 109)
        Me.TxtZonaEleit.Name = "TxtZonaEleit"
        Me.TxtZonaEleit.Size = New System.Drawing.Size(50, 20)
        Me.TxtZonaEleit.TabIndex = 25
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(200, 94)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "Seção"
        '
        'TxtSecaoEleit
        '
        Me.TxtSecaoEleit.Location = New System.Drawing.Point(200, 109)
        Me.TxtSecaoEleit.Name = "TxtSecaoEleit"
        Me.TxtSecaoEleit.Size = New System.Drawing.Size(50, 20)
        Me.TxtSecaoEleit.TabIndex = 27
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(260, 94)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(159, 13)
        Me.Label49.TabIndex = 28
        Me.Label49.Text = "Certificado de reservista"
        '
        'TxtReservista
        '
        Me.TxtReservista.Location = New System.Drawing.Point(260, 109)
        Me.TxtReservista.Name = "TxtReservista"
        Me.TxtReservista.Size = New System.Drawing.Size(130, 20)
        Me.TxtReservista.TabIndex = 29
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 132)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(171, 13)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Registro no órgão de classe"
        '
        'TxtRegOrgaoClasse
        '
        Me.TxtRegOrgaoClasse.Location = New System.Drawing.Point(10, 147)
        Me.TxtRegOrgaoClasse.Name = "TxtRegOrgaoClasse"
        Me.TxtRegOrgaoClasse.Size = New System.Drawing.Size(140, 20)
        Me.TxtRegOrgaoClasse.TabIndex = 31
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(191, 132)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(97, 13)
        Me.Label25.TabIndex = 32
        Me.Label25.Text = "Órgão de classe"
        '
        'TxtExpOrgaoClasse
        '
        Me.TxtExpOrgaoClasse.Location = New System.Drawing.Point(191, 147)
        Me.TxtExpOrgaoClasse.Name = "TxtExpOrgaoClasse"
        Me.TxtExpOrgaoClasse.Size = New System.Drawing.Size(120, 20)
        Me.TxtExpOrgaoClasse.TabIndex = 33
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(321, 132)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(109, 13)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Data de expedição"
        '
        'DtOrgaoClasse
        '
        Me.DtOrgaoClasse.Location = New System.Drawing.Point(321, 147)
        Me.DtOrgaoClasse.Mask = "00/00/0000"
        Me.DtOrgaoClasse.Name = "DtOrgaoClasse"
        Me.DtOrgaoClasse.Size = New System.Drawing.Size(80, 20)
        Me.DtOrgaoClasse.TabIndex = 35
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 170)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 13)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "CNH"
        '
        'TxtCnh
        '
        Me.TxtCnh.Location = New System.Drawing.Point(10, 185)
        Me.TxtCnh.Name = "TxtCnh"
        Me.TxtCnh.Size = New System.Drawing.Size(130, 20)
        Me.TxtCnh.TabIndex = 37
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(150, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 13)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Órgão expedidor"
        '
        'TxtExpeditorCnh
        '
        Me.TxtExpeditorCnh.Location = New System.Drawing.Point(150, 185)
        Me.TxtExpeditorCnh.Name = "TxtExpeditorCnh"
        Me.TxtExpeditorCnh.Size = New System.Drawing.Size(90, 20)
        Me.TxtExpeditorCnh.TabIndex = 39
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(257, 170)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(109, 13)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "Data de expedição"
        '
        'DtCnh
        '
        Me.DtCnh.Location = New System.Drawing.Point(257, 185)
        Me.DtCnh.Mask = "00/00/0000"
        Me.DtCnh.Name = "DtCnh"
        Me.DtCnh.Size = New System.Drawing.Size(80, 20)
        Me.DtCnh.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(376, 170)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 13)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Categoria"
        '
        'TxtCatCnh
        '
        Me.TxtCatCnh.Location = New System.Drawing.Point(376, 185)
        Me.TxtCatCnh.Name = "TxtCatCnh"
        Me.TxtCatCnh.Size = New System.Drawing.Size(50, 20)
        Me.TxtCatCnh.TabIndex = 43
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(728, 454)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Endereço e contato"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.CbTipoLogradouro)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.TxtEnd)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.TxtNumEnd)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.TxtComplEnd)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.TxtBairroEnd)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.TxtCep)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.TxtMunicEnd)
        Me.GroupBox5.Controls.Add(Me.BtnPesqMunicEnd)
        Me.GroupBox5.Controls.Add(Me.TxtCodMunicEnd)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.TxtUfEnd)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(716, 137)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Endereço"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Tipo de logradouro"
        '
        'CbTipoLogradouro
        '
        Me.CbTipoLogradouro.FormattingEnabled = True
        Me.CbTipoLogradouro.Items.AddRange(New Object() {"Aeroporto", "Alameda", "Área", "Avenida", "Beco", "Bloco", "Caminho", "Campo", "Chácara", "Colônia", "Condomínio", "Conjunto", "Distrito", "Esplanada", "Estação", "Estrada", "Favela", "Fazenda", "Feira", "Jardim", "Ladeira", "Lago", "Lagoa", "Largo", "Loteamento", "Morro", "Núcleo", "Parque", "Passarela", "Pátio", "Praça", "Quadra", "Rodovia", "Rua", "Servidão", "Setor", "Sítio", "Travessa", "Trecho", "Trevo", "Vale", "Vereda", "Via", "Viaduto", "Viela", "Vila"})
        Me.CbTipoLogradouro.Location = New System.Drawing.Point(10, 33)
        Me.CbTipoLogradouro.Name = "CbTipoLogradouro"
        Me.CbTipoLogradouro.Size = New System.Drawing.Size(120, 21)
        Me.CbTipoLogradouro.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(140, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Endereço"
        '
        'TxtEnd
        '
        Me.TxtEnd.Location = New System.Drawing.Point(140, 33)
        Me.TxtEnd.Name = "TxtEnd"
        Me.TxtEnd.Size = New System.Drawing.Size(380, 20)
        Me.TxtEnd.TabIndex = 3
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(530, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 13)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Número"
        '
        'TxtNumEnd
        '
        Me.TxtNumEnd.Location = New System.Drawing.Point(530, 33)
        Me.TxtNumEnd.Name = "TxtNumEnd"
        Me.TxtNumEnd.Size = New System.Drawing.Size(60, 20)
        Me.TxtNumEnd.TabIndex = 5
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 57)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Complemento"
        '
        'TxtComplEnd
        '
        Me.TxtComplEnd.Location = New System.Drawing.Point(10, 72)
        Me.TxtComplEnd.Name = "TxtComplEnd"
        Me.TxtComplEnd.Size = New System.Drawing.Size(200, 20)
        Me.TxtComplEnd.TabIndex = 7
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(220, 57)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 13)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "Bairro"
        '
        'TxtBairroEnd
        '
        Me.TxtBairroEnd.Location = New System.Drawing.Point(220, 72)
        Me.TxtBairroEnd.Name = "TxtBairroEnd"
        Me.TxtBairroEnd.Size = New System.Drawing.Size(220, 20)
        Me.TxtBairroEnd.TabIndex = 9
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(450, 57)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 13)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "CEP"
        '
        'TxtCep
        '
        Me.TxtCep.Location = New System.Drawing.Point(450, 72)
        Me.TxtCep.Mask = "00000-000"
        Me.TxtCep.Name = "TxtCep"
        Me.TxtCep.Size = New System.Drawing.Size(70, 20)
        Me.TxtCep.TabIndex = 11
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 95)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(115, 13)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Município / código"
        '
        'TxtMunicEnd
        '
        Me.TxtMunicEnd.Location = New System.Drawing.Point(10, 110)
        Me.TxtMunicEnd.Name = "TxtMunicEnd"
        Me.TxtMunicEnd.Size = New System.Drawing.Size(220, 20)
        Me.TxtMunicEnd.TabIndex = 13
        '
        'BtnPesqMunicEnd
        '
        Me.BtnPesqMunicEnd.Location = New System.Drawing.Point(232, 110)
        Me.BtnPesqMunicEnd.Name = "BtnPesqMunicEnd"
        Me.BtnPesqMunicEnd.Size = New System.Drawing.Size(30, 22)
        Me.BtnPesqMunicEnd.TabIndex = 14
        Me.BtnPesqMunicEnd.Text = "F4"
        Me.BtnPesqMunicEnd.UseVisualStyleBackColor = True
        '
        'TxtCodMunicEnd
        '
        Me.TxtCodMunicEnd.Location = New System.Drawing.Point(264, 110)
        Me.TxtCodMunicEnd.Name = "TxtCodMunicEnd"
        Me.TxtCodMunicEnd.Size = New System.Drawing.Size(70, 20)
        Me.TxtCodMunicEnd.TabIndex = 15
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(344, 95)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 13)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "UF"
        '
        'TxtUfEnd
        '
        Me.TxtUfEnd.Location = New System.Drawing.Point(344, 110)
        Me.TxtUfEnd.Name = "TxtUfEnd"
        Me.TxtUfEnd.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfEnd.TabIndex = 17
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.TxtFone)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.TxtCelular)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.TxtEmail)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 149)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Contato"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "Telefone"
        '
        'TxtFone
        '
        Me.TxtFone.Location = New System.Drawing.Point(10, 33)
        Me.TxtFone.Mask = "(00) 0000-0000"
        Me.TxtFone.Name = "TxtFone"
        Me.TxtFone.Size = New System.Drawing.Size(100, 20)
        Me.TxtFone.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(120, 18)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 13)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Celular"
        '
        'TxtCelular
        '
        Me.TxtCelular.Location = New System.Drawing.Point(120, 33)
        Me.TxtCelular.Mask = "(00) 00000-0000"
        Me.TxtCelular.Name = "TxtCelular"
        Me.TxtCelular.Size = New System.Drawing.Size(110, 20)
        Me.TxtCelular.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(240, 18)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 13)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "E-mail"
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(240, 33)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(300, 20)
        Me.TxtEmail.TabIndex = 5
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ChkDefFisica)
        Me.GroupBox6.Controls.Add(Me.ChkDefVisual)
        Me.GroupBox6.Controls.Add(Me.ChkDefAuditiva)
        Me.GroupBox6.Controls.Add(Me.ChkDefMental)
        Me.GroupBox6.Controls.Add(Me.ChkDefIntelectual)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.CbDefReabilitado)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 213)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(716, 59)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Deficiência"
        '
        'ChkDefFisica
        '
        Me.ChkDefFisica.AutoSize = True
        Me.ChkDefFisica.Location = New System.Drawing.Point(10, 34)
        Me.ChkDefFisica.Name = "ChkDefFisica"
        Me.ChkDefFisica.Size = New System.Drawing.Size(55, 17)
        Me.ChkDefFisica.TabIndex = 0
        Me.ChkDefFisica.Text = "Física"
        Me.ChkDefFisica.UseVisualStyleBackColor = True
        '
        'ChkDefVisual
        '
        Me.ChkDefVisual.AutoSize = True
        Me.ChkDefVisual.Location = New System.Drawing.Point(73, 34)
        Me.ChkDefVisual.Name = "ChkDefVisual"
        Me.ChkDefVisual.Size = New System.Drawing.Size(55, 17)
        Me.ChkDefVisual.TabIndex = 1
        Me.ChkDefVisual.Text = "Visual"
        Me.ChkDefVisual.UseVisualStyleBackColor = True
        '
        'ChkDefAuditiva
        '
        Me.ChkDefAuditiva.AutoSize = True
        Me.ChkDefAuditiva.Location = New System.Drawing.Point(136, 34)
        Me.ChkDefAuditiva.Name = "ChkDefAuditiva"
        Me.ChkDefAuditiva.Size = New System.Drawing.Size(67, 17)
        Me.ChkDefAuditiva.TabIndex = 2
        Me.ChkDefAuditiva.Text = "Auditiva"
        Me.ChkDefAuditiva.UseVisualStyleBackColor = True
        '
        'ChkDefMental
        '
        Me.ChkDefMental.AutoSize = True
        Me.ChkDefMental.Location = New System.Drawing.Point(211, 34)
        Me.ChkDefMental.Name = "ChkDefMental"
        Me.ChkDefMental.Size = New System.Drawing.Size(55, 17)
        Me.ChkDefMental.TabIndex = 3
        Me.ChkDefMental.Text = "Mental"
        Me.ChkDefMental.UseVisualStyleBackColor = True
        '
        'ChkDefIntelectual
        '
        Me.ChkDefIntelectual.AutoSize = True
        Me.ChkDefIntelectual.Location = New System.Drawing.Point(274, 34)
        Me.ChkDefIntelectual.Name = "ChkDefIntelectual"
        Me.ChkDefIntelectual.Size = New System.Drawing.Size(86, 17)
        Me.ChkDefIntelectual.TabIndex = 4
        Me.ChkDefIntelectual.Text = "Intelectual"
        Me.ChkDefIntelectual.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(368, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 13)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "Reabilitado"
        '
        'CbDefReabilitado
        '
        Me.CbDefReabilitado.FormattingEnabled = True
        Me.CbDefReabilitado.Items.AddRange(New Object() {"Sim", "Não"})
        Me.CbDefReabilitado.Location = New System.Drawing.Point(368, 33)
        Me.CbDefReabilitado.Name = "CbDefReabilitado"
        Me.CbDefReabilitado.Size = New System.Drawing.Size(70, 21)
        Me.CbDefReabilitado.TabIndex = 6
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(728, 454)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Dependentes"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.TxtNomeDep1)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.TxtCpfDep1)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.DtNascDep1)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.CboParentDep1)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.TxtCartorioDep1)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.TxtLivroDep1)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.TxtFolhaDep1)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.TxtMatriculaDep1)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.TxtLocalNascDep1)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.TxtUfNascDep1)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(716, 135)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Dependente 1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(10, 18)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 13)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Nome"
        '
        'TxtNomeDep1
        '
        Me.TxtNomeDep1.Location = New System.Drawing.Point(10, 33)
        Me.TxtNomeDep1.Name = "TxtNomeDep1"
        Me.TxtNomeDep1.Size = New System.Drawing.Size(300, 20)
        Me.TxtNomeDep1.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(320, 18)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 13)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "CPF"
        '
        'TxtCpfDep1
        '
        Me.TxtCpfDep1.Location = New System.Drawing.Point(320, 33)
        Me.TxtCpfDep1.Mask = "000.000.000-00"
        Me.TxtCpfDep1.Name = "TxtCpfDep1"
        Me.TxtCpfDep1.Size = New System.Drawing.Size(100, 20)
        Me.TxtCpfDep1.TabIndex = 3
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(430, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(115, 13)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "Data de nascimento"
        '
        'DtNascDep1
        '
        Me.DtNascDep1.Location = New System.Drawing.Point(430, 33)
        Me.DtNascDep1.Mask = "00/00/0000"
        Me.DtNascDep1.Name = "DtNascDep1"
        Me.DtNascDep1.Size = New System.Drawing.Size(80, 20)
        Me.DtNascDep1.TabIndex = 5
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.OptMascDep1)
        Me.GroupBox9.Controls.Add(Me.OptFemDep1)
        Me.GroupBox9.Location = New System.Drawing.Point(555, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(150, 38)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Sexo"
        '
        'OptMascDep1
        '
        Me.OptMascDep1.AutoSize = True
        Me.OptMascDep1.Location = New System.Drawing.Point(8, 15)
        Me.OptMascDep1.Name = "OptMascDep1"
        Me.OptMascDep1.Size = New System.Drawing.Size(73, 17)
        Me.OptMascDep1.TabIndex = 0
        Me.OptMascDep1.TabStop = True
        Me.OptMascDep1.Text = "Masculino"
        Me.OptMascDep1.UseVisualStyleBackColor = True
        '
        'OptFemDep1
        '
        Me.OptFemDep1.AutoSize = True
        Me.OptFemDep1.Location = New System.Drawing.Point(82, 15)
        Me.OptFemDep1.Name = "OptFemDep1"
        Me.OptFemDep1.Size = New System.Drawing.Size(67, 17)
        Me.OptFemDep1.TabIndex = 1
        Me.OptFemDep1.TabStop = True
        Me.OptFemDep1.Text = "Feminino"
        Me.OptFemDep1.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(10, 56)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 13)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "Parentesco"
        '
        'CboParentDep1
        '
        Me.CboParentDep1.FormattingEnabled = True
        Me.CboParentDep1.Items.AddRange(New Object() {"Filho(a)", "Cônjuge", "Companheiro(a)", "Enteado(a)", "Pai", "Mãe", "Outros"})
        Me.CboParentDep1.Location = New System.Drawing.Point(10, 71)
        Me.CboParentDep1.Name = "CboParentDep1"
        Me.CboParentDep1.Size = New System.Drawing.Size(110, 21)
        Me.CboParentDep1.TabIndex = 8
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(130, 56)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(53, 13)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "Cartório"
        '
        'TxtCartorioDep1
        '
        Me.TxtCartorioDep1.Location = New System.Drawing.Point(130, 71)
        Me.TxtCartorioDep1.Name = "TxtCartorioDep1"
        Me.TxtCartorioDep1.Size = New System.Drawing.Size(200, 20)
        Me.TxtCartorioDep1.TabIndex = 10
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(340, 56)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(35, 13)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "Livro"
        '
        'TxtLivroDep1
        '
        Me.TxtLivroDep1.Location = New System.Drawing.Point(340, 71)
        Me.TxtLivroDep1.Name = "TxtLivroDep1"
        Me.TxtLivroDep1.Size = New System.Drawing.Size(60, 20)
        Me.TxtLivroDep1.TabIndex = 12
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(410, 56)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(35, 13)
        Me.Label62.TabIndex = 13
        Me.Label62.Text = "Folha"
        '
        'TxtFolhaDep1
        '
        Me.TxtFolhaDep1.Location = New System.Drawing.Point(410, 71)
        Me.TxtFolhaDep1.Name = "TxtFolhaDep1"
        Me.TxtFolhaDep1.Size = New System.Drawing.Size(60, 20)
        Me.TxtFolhaDep1.TabIndex = 14
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(480, 56)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(59, 13)
        Me.Label63.TabIndex = 15
        Me.Label63.Text = "Matrícula"
        '
        'TxtMatriculaDep1
        '
        Me.TxtMatriculaDep1.Location = New System.Drawing.Point(480, 71)
        Me.TxtMatriculaDep1.Name = "TxtMatriculaDep1"
        Me.TxtMatriculaDep1.Size = New System.Drawing.Size(160, 20)
        Me.TxtMatriculaDep1.TabIndex = 16
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 95)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(121, 13)
        Me.Label64.TabIndex = 17
        Me.Label64.Text = "Local de nascimento"
        '
        'TxtLocalNascDep1
        '
        Me.TxtLocalNascDep1.Location = New System.Drawing.Point(10, 110)
        Me.TxtLocalNascDep1.Name = "TxtLocalNascDep1"
        Me.TxtLocalNascDep1.Size = New System.Drawing.Size(300, 20)
        Me.TxtLocalNascDep1.TabIndex = 18
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(320, 95)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 13)
        Me.Label65.TabIndex = 19
        Me.Label65.Text = "UF"
        '
        'TxtUfNascDep1
        '
        Me.TxtUfNascDep1.Location = New System.Drawing.Point(320, 110)
        Me.TxtUfNascDep1.Name = "TxtUfNascDep1"
        Me.TxtUfNascDep1.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfNascDep1.TabIndex = 20
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.TxtNomeDep2)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.TxtCpfDep2)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.DtNascDep2)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.CboParentDep2)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.TxtCartorioDep2)
        Me.GroupBox10.Controls.Add(Me.Label71)
        Me.GroupBox10.Controls.Add(Me.TxtLivroDep2)
        Me.GroupBox10.Controls.Add(Me.Label72)
        Me.GroupBox10.Controls.Add(Me.TxtFolhaDep2)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.TxtMatriculaDep2)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.TxtLocalNascDep2)
        Me.GroupBox10.Controls.Add(Me.Label75)
        Me.GroupBox10.Controls.Add(Me.TxtUfNascDep2)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 144)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(716, 135)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Dependente 2"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(10, 18)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(28, 13)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Nome"
        '
        'TxtNomeDep2
        '
        Me.TxtNomeDep2.Location = New System.Drawing.Point(10, 33)
        Me.TxtNomeDep2.Name = "TxtNomeDep2"
        Me.TxtNomeDep2.Size = New System.Drawing.Size(300, 20)
        Me.TxtNomeDep2.TabIndex = 1
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(320, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 13)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "CPF"
        '
        'TxtCpfDep2
        '
        Me.TxtCpfDep2.Location = New System.Drawing.Point(320, 33)
        Me.TxtCpfDep2.Mask = "000.000.000-00"
        Me.TxtCpfDep2.Name = "TxtCpfDep2"
        Me.TxtCpfDep2.Size = New System.Drawing.Size(100, 20)
        Me.TxtCpfDep2.TabIndex = 3
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(430, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(115, 13)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Data de nascimento"
        '
        'DtNascDep2
        '
        Me.DtNascDep2.Location = New System.Drawing.Point(430, 33)
        Me.DtNascDep2.Mask = "00/00/0000"
        Me.DtNascDep2.Name = "DtNascDep2"
        Me.DtNascDep2.Size = New System.Drawing.Size(80, 20)
        Me.DtNascDep2.TabIndex = 5
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.OptMascDep2)
        Me.GroupBox11.Controls.Add(Me.OptFemDep2)
        Me.GroupBox11.Location = New System.Drawing.Point(555, 15)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(150, 38)
        Me.GroupBox11.TabIndex = 6
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Sexo"
        '
        'OptMascDep2
        '
        Me.OptMascDep2.AutoSize = True
        Me.OptMascDep2.Location = New System.Drawing.Point(8, 15)
        Me.OptMascDep2.Name = "OptMascDep2"
        Me.OptMascDep2.Size = New System.Drawing.Size(73, 17)
        Me.OptMascDep2.TabIndex = 0
        Me.OptMascDep2.TabStop = True
        Me.OptMascDep2.Text = "Masculino"
        Me.OptMascDep2.UseVisualStyleBackColor = True
        '
        'OptFemDep2
        '
        Me.OptFemDep2.AutoSize = True
        Me.OptFemDep2.Location = New System.Drawing.Point(82, 15)
        Me.OptFemDep2.Name = "OptFemDep2"
        Me.OptFemDep2.Size = New System.Drawing.Size(67, 17)
        Me.OptFemDep2.TabIndex = 1
        Me.OptFemDep2.TabStop = True
        Me.OptFemDep2.Text = "Feminino"
        Me.OptFemDep2.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(10, 56)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(66, 13)
        Me.Label69.TabIndex = 7
        Me.Label69.Text = "Parentesco"
        '
        'CboParentDep2
        '
        Me.CboParentDep2.FormattingEnabled = True
        Me.CboParentDep2.Items.AddRange(New Object() {"Filho(a)", "Cônjuge", "Companheiro(a)", "Enteado(a)", "Pai", "Mãe", "Outros"})
        Me.CboParentDep2.Location = New System.Drawing.Point(10, 71)
        Me.CboParentDep2.Name = "CboParentDep2"
        Me.CboParentDep2.Size = New System.Drawing.Size(110, 21)
        Me.CboParentDep2.TabIndex = 8
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(130, 56)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(53, 13)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "Cartório"
        '
        'TxtCartorioDep2
        '
        Me.TxtCartorioDep2.Location = New System.Drawing.Point(130, 71)
        Me.TxtCartorioDep2.Name = "TxtCartorioDep2"
        Me.TxtCartorioDep2.Size = New System.Drawing.Size(200, 20)
        Me.TxtCartorioDep2.TabIndex = 10
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(340, 56)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(35, 13)
        Me.Label71.TabIndex = 11
        Me.Label71.Text = "Livro"
        '
        'TxtLivroDep2
        '
        Me.TxtLivroDep2.Location = New System.Drawing.Point(340, 71)
        Me.TxtLivroDep2.Name = "TxtLivroDep2"
        Me.TxtLivroDep2.Size = New System.Drawing.Size(60, 20)
        Me.TxtLivroDep2.TabIndex = 12
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(410, 56)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(35, 13)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "Folha"
        '
        'TxtFolhaDep2
        '
        Me.TxtFolhaDep2.Location = New System.Drawing.Point(410, 71)
        Me.TxtFolhaDep2.Name = "TxtFolhaDep2"
        Me.TxtFolhaDep2.Size = New System.Drawing.Size(60, 20)
        Me.TxtFolhaDep2.TabIndex = 14
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(480, 56)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(59, 13)
        Me.Label73.TabIndex = 15
        Me.Label73.Text = "Matrícula"
        '
        'TxtMatriculaDep2
        '
        Me.TxtMatriculaDep2.Location = New System.Drawing.Point(480, 71)
        Me.TxtMatriculaDep2.Name = "TxtMatriculaDep2"
        Me.TxtMatriculaDep2.Size = New System.Drawing.Size(160, 20)
        Me.TxtMatriculaDep2.TabIndex = 16
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(10, 95)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(121, 13)
        Me.Label74.TabIndex = 17
        Me.Label74.Text = "Local de nascimento"
        '
        'TxtLocalNascDep2
        '
        Me.TxtLocalNascDep2.Location = New System.Drawing.Point(10, 110)
        Me.TxtLocalNascDep2.Name = "TxtLocalNascDep2"
        Me.TxtLocalNascDep2.Size = New System.Drawing.Size(300, 20)
        Me.TxtLocalNascDep2.TabIndex = 18
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(320, 95)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 13)
        Me.Label75.TabIndex = 19
        Me.Label75.Text = "UF"
        '
        'TxtUfNascDep2
        '
        Me.TxtUfNascDep2.Location = New System.Drawing.Point(320, 110)
        Me.TxtUfNascDep2.Name = "TxtUfNascDep2"
        Me.TxtUfNascDep2.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfNascDep2.TabIndex = 20
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label76)
        Me.GroupBox12.Controls.Add(Me.TxtNomeDep3)
        Me.GroupBox12.Controls.Add(Me.Label77)
        Me.GroupBox12.Controls.Add(Me.TxtCpfDep3)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.DtNascDep3)
        Me.GroupBox12.Controls.Add(Me.GroupBox13)
        Me.GroupBox12.Controls.Add(Me.Label79)
        Me.GroupBox12.Controls.Add(Me.CboParentDep3)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.TxtCartorioDep3)
        Me.GroupBox12.Controls.Add(Me.Label81)
        Me.GroupBox12.Controls.Add(Me.TxtLivroDep3)
        Me.GroupBox12.Controls.Add(Me.Label82)
        Me.GroupBox12.Controls.Add(Me.TxtFolhaDep3)
        Me.GroupBox12.Controls.Add(Me.Label83)
        Me.GroupBox12.Controls.Add(Me.TxtMatriculaDep3)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Controls.Add(Me.TxtLocalNascDep3)
        Me.GroupBox12.Controls.Add(Me.Label85)
        Me.GroupBox12.Controls.Add(Me.TxtUfNascDep3)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 285)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(716, 135)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Dependente 3"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(10, 18)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(28, 13)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "Nome"
        '
        'TxtNomeDep3
        '
        Me.TxtNomeDep3.Location = New System.Drawing.Point(10, 33)
        Me.TxtNomeDep3.Name = "TxtNomeDep3"
        Me.TxtNomeDep3.Size = New System.Drawing.Size(300, 20)
        Me.TxtNomeDep3.TabIndex = 1
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(320, 18)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(22, 13)
        Me.Label77.TabIndex = 2
        Me.Label77.Text = "CPF"
        '
        'TxtCpfDep3
        '
        Me.TxtCpfDep3.Location = New System.Drawing.Point(320, 33)
        Me.TxtCpfDep3.Mask = "000.000.000-00"
        Me.TxtCpfDep3.Name = "TxtCpfDep3"
        Me.TxtCpfDep3.Size = New System.Drawing.Size(100, 20)
        Me.TxtCpfDep3.TabIndex = 3
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(430, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(115, 13)
        Me.Label78.TabIndex = 4
        Me.Label78.Text = "Data de nascimento"
        '
        'DtNascDep3
        '
        Me.DtNascDep3.Location = New System.Drawing.Point(430, 33)
        Me.DtNascDep3.Mask = "00/00/0000"
        Me.DtNascDep3.Name = "DtNascDep3"
        Me.DtNascDep3.Size = New System.Drawing.Size(80, 20)
        Me.DtNascDep3.TabIndex = 5
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.OptMascDep3)
        Me.GroupBox13.Controls.Add(Me.OptFemDep3)
        Me.GroupBox13.Location = New System.Drawing.Point(555, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(150, 38)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Sexo"
        '
        'OptMascDep3
        '
        Me.OptMascDep3.AutoSize = True
        Me.OptMascDep3.Location = New System.Drawing.Point(8, 15)
        Me.OptMascDep3.Name = "OptMascDep3"
        Me.OptMascDep3.Size = New System.Drawing.Size(73, 17)
        Me.OptMascDep3.TabIndex = 0
        Me.OptMascDep3.TabStop = True
        Me.OptMascDep3.Text = "Masculino"
        Me.OptMascDep3.UseVisualStyleBackColor = True
        '
        'OptFemDep3
        '
        Me.OptFemDep3.AutoSize = True
        Me.OptFemDep3.Location = New System.Drawing.Point(82, 15)
        Me.OptFemDep3.Name = "OptFemDep3"
        Me.OptFemDep3.Size = New System.Drawing.Size(67, 17)
        Me.OptFemDep3.TabIndex = 1
        Me.OptFemDep3.TabStop = True
        Me.OptFemDep3.Text = "Feminino"
        Me.OptFemDep3.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(10, 56)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 13)
        Me.Label79.TabIndex = 7
        Me.Label79.Text = "Parentesco"
        '
        'CboParentDep3
        '
        Me.CboParentDep3.FormattingEnabled = True
        Me.CboParentDep3.Items.AddRange(New Object() {"Filho(a)", "Cônjuge", "Companheiro(a)", "Enteado(a)", "Pai", "Mãe", "Outros"})
        Me.CboParentDep3.Location = New System.Drawing.Point(10, 71)
        Me.CboParentDep3.Name = "CboParentDep3"
        Me.CboParentDep3.Size = New System.Drawing.Size(110, 21)
        Me.CboParentDep3.TabIndex = 8
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(130, 56)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(53, 13)
        Me.Label80.TabIndex = 9
        Me.Label80.Text = "Cartório"
        '
        'TxtCartorioDep3
        '
        Me.TxtCartorioDep3.Location = New System.Drawing.Point(130, 71)
        Me.TxtCartorioDep3.Name = "TxtCartorioDep3"
        Me.TxtCartorioDep3.Size = New System.Drawing.Size(200, 20)
        Me.TxtCartorioDep3.TabIndex = 10
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(340, 56)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(35, 13)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = "Livro"
        '
        'TxtLivroDep3
        '
        Me.TxtLivroDep3.Location = New System.Drawing.Point(340, 71)
        Me.TxtLivroDep3.Name = "TxtLivroDep3"
        Me.TxtLivroDep3.Size = New System.Drawing.Size(60, 20)
        Me.TxtLivroDep3.TabIndex = 12
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(410, 56)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(35, 13)
        Me.Label82.TabIndex = 13
        Me.Label82.Text = "Folha"
        '
        'TxtFolhaDep3
        '
        Me.TxtFolhaDep3.Location = New System.Drawing.Point(410, 71)
        Me.TxtFolhaDep3.Name = "TxtFolhaDep3"
        Me.TxtFolhaDep3.Size = New System.Drawing.Size(60, 20)
        Me.TxtFolhaDep3.TabIndex = 14
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(480, 56)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(59, 13)
        Me.Label83.TabIndex = 15
        Me.Label83.Text = "Matrícula"
        '
        'TxtMatriculaDep3
        '
        Me.TxtMatriculaDep3.Location = New System.Drawing.Point(480, 71)
        Me.TxtMatriculaDep3.Name = "TxtMatriculaDep3"
        Me.TxtMatriculaDep3.Size = New System.Drawing.Size(160, 20)
        Me.TxtMatriculaDep3.TabIndex = 16
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(10, 95)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(121, 13)
        Me.Label84.TabIndex = 17
        Me.Label84.Text = "Local de nascimento"
        '
        'TxtLocalNascDep3
        '
        Me.TxtLocalNascDep3.Location = New System.Drawing.Point(10, 110)
        Me.TxtLocalNascDep3.Name = "TxtLocalNascDep3"
        Me.TxtLocalNascDep3.Size = New System.Drawing.Size(300, 20)
        Me.TxtLocalNascDep3.TabIndex = 18
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(320, 95)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 13)
        Me.Label85.TabIndex = 19
        Me.Label85.Text = "UF"
        '
        'TxtUfNascDep3
        '
        Me.TxtUfNascDep3.Location = New System.Drawing.Point(320, 110)
        Me.TxtUfNascDep3.Name = "TxtUfNascDep3"
        Me.TxtUfNascDep3.Size = New System.Drawing.Size(35, 20)
        Me.TxtUfNascDep3.TabIndex = 20
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox17)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(728, 454)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Horário, experiência e observações"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label87)
        Me.GroupBox16.Controls.Add(Me.TxtHorario)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Horário de trabalho"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(10, 18)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(47, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Horário"
        '
        'TxtHorario
        '
        Me.TxtHorario.Location = New System.Drawing.Point(10, 33)
        Me.TxtHorario.Name = "TxtHorario"
        Me.TxtHorario.Size = New System.Drawing.Size(400, 20)
        Me.TxtHorario.TabIndex = 1
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label31)
        Me.GroupBox17.Controls.Add(Me.TxtPrazo1)
        Me.GroupBox17.Controls.Add(Me.Label33)
        Me.GroupBox17.Controls.Add(Me.Label32)
        Me.GroupBox17.Controls.Add(Me.TxtPrazo2)
        Me.GroupBox17.Controls.Add(Me.Label89)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 70)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Contrato de experiência"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Primeiro período"
        '
        'TxtPrazo1
        '
        Me.TxtPrazo1.Location = New System.Drawing.Point(10, 33)
        Me.TxtPrazo1.Name = "TxtPrazo1"
        Me.TxtPrazo1.Size = New System.Drawing.Size(40, 20)
        Me.TxtPrazo1.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(123, 36)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 13)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "dias"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(161, 18)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Prorrogação"
        '
        'TxtPrazo2
        '
        Me.TxtPrazo2.Location = New System.Drawing.Point(161, 33)
        Me.TxtPrazo2.Name = "TxtPrazo2"
        Me.TxtPrazo2.Size = New System.Drawing.Size(40, 20)
        Me.TxtPrazo2.TabIndex = 4
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(243, 36)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(28, 13)
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "dias"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label90)
        Me.GroupBox18.Controls.Add(Me.TxtCartaoPonto)
        Me.GroupBox18.Controls.Add(Me.ChkRecebeAdt)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 134)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox18.TabIndex = 2
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Cartão ponto e adiantamento"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(10, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(140, 13)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Número do cartão ponto"
        '
        'TxtCartaoPonto
        '
        Me.TxtCartaoPonto.Location = New System.Drawing.Point(10, 33)
        Me.TxtCartaoPonto.Name = "TxtCartaoPonto"
        Me.TxtCartaoPonto.Size = New System.Drawing.Size(80, 20)
        Me.TxtCartaoPonto.TabIndex = 1
        '
        'ChkRecebeAdt
        '
        Me.ChkRecebeAdt.AutoSize = True
        Me.ChkRecebeAdt.Checked = True
        Me.ChkRecebeAdt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkRecebeAdt.Location = New System.Drawing.Point(160, 34)
        Me.ChkRecebeAdt.Name = "ChkRecebeAdt"
        Me.ChkRecebeAdt.Size = New System.Drawing.Size(135, 17)
        Me.ChkRecebeAdt.TabIndex = 2
        Me.ChkRecebeAdt.Text = "Recebe adiantamento"
        Me.ChkRecebeAdt.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label88)
        Me.GroupBox19.Controls.Add(Me.TxtObs)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 198)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(716, 188)
        Me.GroupBox19.TabIndex = 3
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Observações"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(10, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(72, 13)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Observações"
        '
        'TxtObs
        '
        Me.TxtObs.Location = New System.Drawing.Point(10, 33)
        Me.TxtObs.Multiline = True
        Me.TxtObs.Name = "TxtObs"
        Me.TxtObs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtObs.Size = New System.Drawing.Size(690, 150)
        Me.TxtObs.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox20)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.GroupBox22)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(728, 454)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Contrato"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label46)
        Me.GroupBox20.Controls.Add(Me.DtAdmissao)
        Me.GroupBox20.Controls.Add(Me.Label86)
        Me.GroupBox20.Controls.Add(Me.TxtFuncao)
        Me.GroupBox20.Controls.Add(Me.Label30)
        Me.GroupBox20.Controls.Add(Me.TxtSindicato)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Admissão"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 18)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(103, 13)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Data de admissão"
        '
        'DtAdmissao
        '
        Me.DtAdmissao.Location = New System.Drawing.Point(10, 33)
        Me.DtAdmissao.Mask = "00/00/0000"
        Me.DtAdmissao.Name = "DtAdmissao"
        Me.DtAdmissao.Size = New System.Drawing.Size(80, 20)
        Me.DtAdmissao.TabIndex = 1
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(123, 18)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 13)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "Função"
        '
        'TxtFuncao
        '
        Me.TxtFuncao.Location = New System.Drawing.Point(123, 33)
        Me.TxtFuncao.Name = "TxtFuncao"
        Me.TxtFuncao.Size = New System.Drawing.Size(300, 20)
        Me.TxtFuncao.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(433, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 13)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Sindicato"
        '
        'TxtSindicato
        '
        Me.TxtSindicato.Location = New System.Drawing.Point(433, 33)
        Me.TxtSindicato.Name = "TxtSindicato"
        Me.TxtSindicato.Size = New System.Drawing.Size(250, 20)
        Me.TxtSindicato.TabIndex = 5
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label53)
        Me.GroupBox21.Controls.Add(Me.TxtSalario)
        Me.GroupBox21.Controls.Add(Me.Label54)
        Me.GroupBox21.Controls.Add(Me.CbTipoSal)
        Me.GroupBox21.Controls.Add(Me.Label55)
        Me.GroupBox21.Controls.Add(Me.CbCategoria)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 70)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(716, 59)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Remuneração"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(47, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Salário"
        '
        'TxtSalario
        '
        Me.TxtSalario.Location = New System.Drawing.Point(10, 33)
        Me.TxtSalario.Name = "TxtSalario"
        Me.TxtSalario.Size = New System.Drawing.Size(100, 20)
        Me.TxtSalario.TabIndex = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(120, 18)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(97, 13)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Tipo de salário"
        '
        'CbTipoSal
        '
        Me.CbTipoSal.FormattingEnabled = True
        Me.CbTipoSal.Items.AddRange(New Object() {"Mensal", "Quinzenal", "Semanal", "Diário", "Por hora", "Por tarefa", "Outros"})
        Me.CbTipoSal.Location = New System.Drawing.Point(120, 33)
        Me.CbTipoSal.Name = "CbTipoSal"
        Me.CbTipoSal.Size = New System.Drawing.Size(120, 21)
        Me.CbTipoSal.TabIndex = 3
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(250, 18)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(59, 13)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "Categoria"
        '
        'CbCategoria
        '
        Me.CbCategoria.FormattingEnabled = True
        Me.CbCategoria.Items.AddRange(New Object() {"Empregado", "Aprendiz", "Trabalhador temporário", "Diretor não empregado", "Estagiário"})
        Me.CbCategoria.Location = New System.Drawing.Point(250, 33)
        Me.CbCategoria.Name = "CbCategoria"
        Me.CbCategoria.Size = New System.Drawing.Size(180, 21)
        Me.CbCategoria.TabIndex = 5
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ChkBenSeg)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(716, 58)
        Me.GroupBox22.TabIndex = 2
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Benefícios"
        '
        'ChkBenSeg
        '
        Me.ChkBenSeg.AutoSize = True
        Me.ChkBenSeg.Location = New System.Drawing.Point(10, 34)
        Me.ChkBenSeg.Name = "ChkBenSeg"
        Me.ChkBenSeg.Size = New System.Drawing.Size(166, 17)
        Me.ChkBenSeg.TabIndex = 0
        Me.ChkBenSeg.Text = "Recebe seguro-desemprego"
        Me.ChkBenSeg.UseVisualStyleBackColor = True
        '
        'BtnGravar
        '
        Me.BtnGravar.Location = New System.Drawing.Point(240, 501)
        Me.BtnGravar.Name = "BtnGravar"
        Me.BtnGravar.Size = New System.Drawing.Size(110, 27)
        Me.BtnGravar.TabIndex = 1
        Me.BtnGravar.Text = "F5 - Gravar"
        Me.BtnGravar.UseVisualStyleBackColor = True
        '
        'BtnSair
        '
        Me.BtnSair.Location = New System.Drawing.Point(410, 501)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(110, 27)
        Me.BtnSair.TabIndex = 2
        Me.BtnSair.Text = "Sair (Esc)"
        Me.BtnSair.UseVisualStyleBackColor = True
        '
        'FrmCadFunc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 540)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnGravar)
        Me.Controls.Add(Me.TabControl1)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmCadFunc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de admissão"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CbInstrucao As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CbRaca As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CbEstCivil As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents OptMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents OptFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkDefIntelectual As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDefMental As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDefAuditiva As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDefVisual As System.Windows.Forms.CheckBox
    Friend WithEvents ChkDefFisica As System.Windows.Forms.CheckBox
    Friend WithEvents CbDefReabilitado As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtFone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents TxtCelular As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BtnGravar As System.Windows.Forms.Button
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CBPaisNasc As System.Windows.Forms.ComboBox
    Friend WithEvents TxtNomePai As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtNomeMae As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtUfNasc As System.Windows.Forms.TextBox
    Friend WithEvents BtnPesqMunicNasc As System.Windows.Forms.Button
    Friend WithEvents TxtMunicNasc As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodMunicNasc As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TxtUfEnd As System.Windows.Forms.TextBox
    Friend WithEvents BtnPesqMunicEnd As System.Windows.Forms.Button
    Friend WithEvents TxtMunicEnd As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodMunicEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TxtNumEnd As System.Windows.Forms.TextBox
    Friend WithEvents TxtCep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TxtBairroEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TxtComplEnd As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CbTipoLogradouro As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TxtEnd As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TxtNomeDep1 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TxtCpfDep1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents OptMascDep1 As System.Windows.Forms.RadioButton
    Friend WithEvents OptFemDep1 As System.Windows.Forms.RadioButton
    Friend WithEvents CboParentDep1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TxtLocalNascDep1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMatriculaDep1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFolhaDep1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLivroDep1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCartorioDep1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtUfNascDep3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLocalNascDep3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMatriculaDep3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFolhaDep3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLivroDep3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCartorioDep3 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label

End Class
