<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPesqMunic
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GridCidade = New System.Windows.Forms.DataGridView()
        Me.ColCidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColCodMunic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColUF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtPesquisa = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.BtnSelecionar = New System.Windows.Forms.Button()
        CType(Me.GridCidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridCidade
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GridCidade.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.GridCidade.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GridCidade.BackgroundColor = System.Drawing.Color.White
        Me.GridCidade.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridCidade.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColCidade, Me.ColCodMunic, Me.ColUF})
        Me.GridCidade.Location = New System.Drawing.Point(6, 57)
        Me.GridCidade.Name = "GridCidade"
        Me.GridCidade.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridCidade.Size = New System.Drawing.Size(614, 267)
        Me.GridCidade.TabIndex = 0
        Me.GridCidade.TabStop = False
        '
        'ColCidade
        '
        Me.ColCidade.HeaderText = "Cidade"
        Me.ColCidade.Name = "ColCidade"
        Me.ColCidade.ReadOnly = True
        '
        'ColCodMunic
        '
        Me.ColCodMunic.HeaderText = "Código Município"
        Me.ColCodMunic.Name = "ColCodMunic"
        Me.ColCodMunic.ReadOnly = True
        '
        'ColUF
        '
        Me.ColUF.HeaderText = "UF"
        Me.ColUF.Name = "ColUF"
        Me.ColUF.ReadOnly = True
        '
        'TxtPesquisa
        '
        Me.TxtPesquisa.Location = New System.Drawing.Point(68, 22)
        Me.TxtPesquisa.Name = "TxtPesquisa"
        Me.TxtPesquisa.Size = New System.Drawing.Size(551, 20)
        Me.TxtPesquisa.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Pesquisa"
        '
        'BtnSair
        '
        Me.BtnSair.Location = New System.Drawing.Point(436, 338)
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.Size = New System.Drawing.Size(75, 27)
        Me.BtnSair.TabIndex = 4
        Me.BtnSair.Text = "Sair (Esc)"
        Me.BtnSair.UseVisualStyleBackColor = True
        '
        'BtnSelecionar
        '
        Me.BtnSelecionar.Location = New System.Drawing.Point(130, 338)
        Me.BtnSelecionar.Name = "BtnSelecionar"
        Me.BtnSelecionar.Size = New System.Drawing.Size(75, 27)
        Me.BtnSelecionar.TabIndex = 5
        Me.BtnSelecionar.Text = "Selecionar"
        Me.BtnSelecionar.UseVisualStyleBackColor = True
        '
        'FrmPesqMunic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 377)
        Me.Controls.Add(Me.BtnSelecionar)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtPesquisa)
        Me.Controls.Add(Me.GridCidade)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmPesqMunic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisa de Municípios"
        CType(Me.GridCidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridCidade As System.Windows.Forms.DataGridView
    Friend WithEvents ColCidade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCodMunic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColUF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtPesquisa As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents BtnSelecionar As System.Windows.Forms.Button
End Class
