Imports System.Data.OleDb
''' <summary>
''' Opens the shared Jet database connection from the startup folder, showing any error in a message
''' box and returning whether it opened.
''' </summary>
Module AbreConexao
    ''' <summary>
    ''' Abre_Conexão replaces this object on every call, so read CN after calling it.
    ''' </summary>
    Public CN As New System.Data.OleDb.OleDbConnection()
    Public Function Abre_Conexão() As Boolean
        Dim Cf As Boolean = False
        Try
            ' Expects FolhaAdmissoes.mdb in the program's own startup folder.
            CN = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" _
                 & "Data Source=" & System.Windows.Forms.Application.StartupPath & _
                    "\FolhaAdmissoes.mdb;" & "Jet OLEDB:Database Password=;")
            CN.Open()
            ' Reached only if Open does not throw, so True means CN is open.
            Cf = True
        Catch ex As Exception
            MessageBox.Show("Ocorreu um erro: " & ex.ToString, _
            "Sistema Controle", MessageBoxButtons.OK, _
            MessageBoxIcon.Exclamation)
        End Try
        Return Cf
    End Function
End Module
