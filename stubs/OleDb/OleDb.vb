' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), a Windows DLL that Mono lacks.
' Only the members that Form1 calls; the work is handed on to Mono.Data.Sqlite, so TRI.mdb is an
' SQLite file. It opens the file that Data Source names, TRI.mdb, in the current folder, and as
' Jet does it fails when that file is missing.
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As New SqliteConnection()
        Private connectionText As String

        Public Property ConnectionString() As String
            Get
                Return connectionText
            End Get
            Set(ByVal value As String)
                connectionText = value
                Dim builder As New System.Data.Common.DbConnectionStringBuilder()
                builder.ConnectionString = value
                Dim source As String = builder("Data Source")
                Dim fileName As String = source.Substring(source.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
                Connection.ConnectionString = "Data Source=" & fileName & ";FailIfMissing=True"
            End Set
        End Property

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            Adapter = New SqliteDataAdapter(sql, connection.Connection)
        End Sub

        Public Function Fill(ByVal dataSet As System.Data.DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As System.Data.DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Update(dataSet, srcTable)
        End Function
    End Class

    ' Gives the adapter the INSERT and UPDATE commands that Update needs.
    Public Class OleDbCommandBuilder
        Private ReadOnly builder As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class

End Namespace
