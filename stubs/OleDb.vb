' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), a Windows
' component that can't be had here; compiled into the program off Windows only, where its types
' take the place of the framework's. The database named by "Data Source" is a SQLite file (see
' stubs/D9.sql), worked through Mono.Data.Sqlite; the SQL runs as given. Like Jet, it refuses a file
' that isn't there, isn't a database, or whose password (kept in the file) is not the one sent.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal vsMessage As String, Optional ByVal voInner As Exception = Nothing)
            MyBase.New(vsMessage, voInner)
        End Sub
    End Class

    Public Class OleDbConnection
        Private ReadOnly m_sPath As String
        Private ReadOnly m_sPassword As String
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(ByVal vsConnectionString As String)
            Dim oBuilder As New DbConnectionStringBuilder With {.ConnectionString = vsConnectionString}
            m_sPath = CStr(oBuilder("Data Source"))
            m_sPassword = If(oBuilder.ContainsKey("Jet OLEDB:Database Password"), CStr(oBuilder("Jet OLEDB:Database Password")), "")
            Sqlite = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = m_sPath, .FailIfMissing = True}.ConnectionString)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If Not File.Exists(m_sPath) Then Throw New OleDbException("Could not find file '" & m_sPath & "'.")
            Dim oStored As Object
            Try
                Sqlite.Open()
                Using oCommand As New SqliteCommand("SELECT Password FROM DatabasePassword", Sqlite)
                    oStored = oCommand.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                Sqlite.Close()
                Throw New OleDbException("Unrecognized database format '" & m_sPath & "'.", ex)
            End Try
            If Not String.Equals(If(TryCast(oStored, String), ""), m_sPassword) Then
                Sqlite.Close()
                Throw New OleDbException("Not a valid password.")
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly m_sSelect As String
        Private ReadOnly m_oConnection As OleDbConnection

        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal vsSelectCommandText As String, ByVal voConnection As OleDbConnection)
            m_sSelect = vsSelectCommandText
            m_oConnection = voConnection
        End Sub

        Public Function Fill(ByVal voDataSet As DataSet) As Integer
            Try
                Using oAdapter As New SqliteDataAdapter(m_sSelect, m_oConnection.Sqlite)
                    Return oAdapter.Fill(voDataSet)
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function
    End Class

    ''' <summary>A command whose parameters stand, in order, for the "?" marks of its text.</summary>
    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)

        Public Function ExecuteNonQuery() As Integer
            Try
                Using oCommand As New SqliteCommand(CommandText, Connection.Sqlite)
                    For Each oParameter As OleDbParameter In Parameters
                        oCommand.Parameters.Add(New SqliteParameter With {.Value = oParameter.Value})
                    Next
                    Return oCommand.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function
    End Class

    Public Class OleDbParameter
        Public Property Value As Object

        Public Sub New(ByVal vsName As String, ByVal veType As OleDbType, ByVal viSize As Integer, ByVal veDirection As ParameterDirection,
                       ByVal vbPrecision As Byte, ByVal vbScale As Byte, ByVal vsSourceColumn As String, ByVal veSourceVersion As DataRowVersion,
                       ByVal vbSourceColumnNullMapping As Boolean, ByVal voValue As Object)
            Value = voValue
        End Sub
    End Class

End Namespace
