Imports System.Reflection
Imports Mono.Data.Sqlite

' The program's forms run one test at a time: they share one database and the default form instances.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for the tests: a fresh database where the program looks for it (beside the test host), direct SQL on it, and a timer
''' that answers the program's modal windows (message boxes and forms) as a user would.
''' </summary>
Module Tela
    Public ReadOnly Banco As String = IO.Path.Combine(Application.StartupPath, "FolhaAdmissoes.mdb")
    Public Mensagens As New List(Of String)
    Public Respostas As New Queue(Of DialogResult)
    Public Acoes As New Queue(Of Action(Of Form))
    Private Falhas As New List(Of Exception)
    Private Tratadas As New List(Of Form)
    Private WithEvents Relogio As Timer

    ''' <summary>New database from the program's script, empty queues, and the timer running.</summary>
    Public Sub Inicia()
        IO.File.Delete(Banco)
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FolhaAdmissoes.sql")))
        Mensagens.Clear()
        Respostas.Clear()
        Acoes.Clear()
        Tratadas.Clear()
        Falhas.Clear()
        If Relogio Is Nothing Then Relogio = New Timer With {.Interval = 50}
        Relogio.Start()
    End Sub

    ''' <summary>Stops the timer, takes the database away and fails on an action that threw.</summary>
    Public Sub Termina()
        Relogio.Stop()
        IO.File.Delete(Banco)
        If Falhas.Count > 0 Then Throw New AggregateException(Falhas)
    End Sub

    Public Function Sql(ByVal Texto As String) As DataTable
        Dim Tabela As New DataTable
        Using Conexao As New SqliteConnection("Data Source=" & Banco)
            Call New SqliteDataAdapter(Texto, Conexao).Fill(Tabela)
        End Using
        Return Tabela
    End Function

    ''' <summary>Raises a protected event method, as Windows does for a key or a click.</summary>
    Public Sub Dispara(ByVal Alvo As Object, ByVal Metodo As String, ByVal Args As EventArgs)
        Alvo.GetType().GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Alvo, {Args})
    End Sub

    ''' <summary>A click on the "Gerar" cell of a row of the main window's list.</summary>
    Public Sub Marca(ByVal Janela As FrmAbertura, ByVal Linha As Integer)
        Janela.GridFunc.CurrentCell = Janela.GridFunc.Rows(Linha).Cells(2)
        Dispara(Janela.GridFunc, "OnCellContentClick", New DataGridViewCellEventArgs(0, Linha))
    End Sub

    Public Sub Tecla(ByVal Alvo As Control, ByVal Codigo As Keys)
        Dispara(Alvo, "OnKeyDown", New KeyEventArgs(Codigo))
    End Sub

    ''' <summary>A message box gets the next queued answer (OK when none); a form, the next action.</summary>
    Private Sub Relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relogio.Tick
        Tratadas.RemoveAll(Function(Janela) Janela.IsDisposed OrElse Not Janela.Visible)
        For Each Janela As Form In New ArrayList(Application.OpenForms)
            If Not Janela.Visible OrElse Not Janela.Modal OrElse Tratadas.Contains(Janela) Then Continue For
            Tratadas.Add(Janela)
            If Janela.GetType().Name = "MessageBoxForm" Then
                Mensagens.Add(Janela.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Janela))
                Janela.DialogResult = If(Respostas.Count > 0, Respostas.Dequeue(), DialogResult.OK)
            ElseIf Acoes.Count > 0 Then
                ' Mono does not tick a timer inside its own tick: another one answers what this action opens.
                Dim Outro As New Timer With {.Interval = 50}
                AddHandler Outro.Tick, AddressOf Relogio_Tick
                Outro.Start()
                Try
                    Acoes.Dequeue()(Janela)
                Catch Erro As Exception
                    Falhas.Add(Erro)
                    Janela.Close()
                Finally
                    Outro.Dispose()
                    Tratadas.Remove(Janela)
                End Try
            Else
                Janela.Close()
            End If
        Next
    End Sub
End Module
