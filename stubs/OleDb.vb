' Stand-in for System.Data.OleDb, compiled into the program only off Windows, where there is no
' OLE DB nor Jet engine: it hands every call on to SQLite through Mono.Data.Sqlite, opening the
' file named by the connection string's Data Source and passing the SQL and its "?" parameters
' through unchanged. Only the members the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Private ReadOnly Conexao As SqliteConnection

        Public Sub New()
            Me.New("")
        End Sub

        Public Sub New(ByVal ConnectionString As String)
            Dim Arquivo As String = ""
            For Each Parte As String In ConnectionString.Split(";"c)
                Dim Par() As String = Parte.Split(New Char() {"="c}, 2)
                If Par.Length = 2 AndAlso Par(0).Trim().ToLowerInvariant() = "data source" Then
                    Arquivo = Par(1).Trim().Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
                End If
            Next
            Conexao = New SqliteConnection("Data Source=" & Arquivo & ";FailIfMissing=True")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Conexao.State
            End Get
        End Property

        Public Sub Open()
            Conexao.Open()
        End Sub

        Public Sub Close()
            Conexao.Close()
        End Sub

        Public Sub Dispose()
            Conexao.Dispose()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Conexao.CreateCommand())
        End Function
    End Class

    Friend Class OleDbCommand
        Private ReadOnly Comando As SqliteCommand

        Friend Sub New(ByVal Comando As SqliteCommand)
            Me.Comando = Comando
        End Sub

        Public Property CommandText As String
            Get
                Return Comando.CommandText
            End Get
            Set(ByVal Valor As String)
                Comando.CommandText = Valor
            End Set
        End Property

        Public ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return New OleDbParameterCollection(Comando.Parameters)
            End Get
        End Property

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Comando.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Comando.ExecuteNonQuery()
        End Function

        Public Sub Dispose()
            Comando.Dispose()
        End Sub
    End Class

    Friend Class OleDbParameterCollection
        Private ReadOnly Lista As SqliteParameterCollection

        Friend Sub New(ByVal Lista As SqliteParameterCollection)
            Me.Lista = Lista
        End Sub

        ' OLE DB binds the "?" in the order the values are added, whatever their names; SQLite does
        ' the same for unnamed parameters (it would merge two of the same name).
        Public Function AddWithValue(ByVal Nome As String, ByVal Valor As Object) As SqliteParameter
            Return Lista.AddWithValue(Nothing, Valor)
        End Function
    End Class

    Friend Class OleDbDataReader
        Private ReadOnly Leitor As SqliteDataReader

        Friend Sub New(ByVal Leitor As SqliteDataReader)
            Me.Leitor = Leitor
        End Sub

        Default Public ReadOnly Property Item(ByVal Coluna As String) As Object
            Get
                Return Leitor(Coluna)
            End Get
        End Property

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Leitor.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return Leitor.Read()
        End Function

        Public Sub Close()
            Leitor.Close()
        End Sub
    End Class
End Namespace
