' Stand-in for the Jet OLE DB provider, which Mono lacks: only the members that eersteOefening's
' form uses. Fill hands on to SQLite (Mono.Data.Sqlite): it loads the tables of the XML file named
' after the connection string's Data Source (Bieren.mdb: Bieren.xml), from the program's own folder,
' into a database in memory, runs the command's own text there and fills through the table mappings.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
    End Class

    Public Class OleDbDataAdapter
        Inherits DataAdapter

        Public Property SelectCommand As OleDbCommand

        Public Overrides Function Fill(ByVal dataSet As DataSet) As Integer
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = SelectCommand.Connection.ConnectionString
            Dim source As String = CStr(builder("Data Source"))
            Dim name As String = source.Substring(source.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
            Using con As New SqliteConnection("Data Source=:memory:")
                con.Open()
                Dim data As New DataSet()
                data.ReadXml(Path.Combine(folder, Path.ChangeExtension(name, ".xml")))
                For Each table As DataTable In data.Tables
                    Dim columns As String() = table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
                    Using create As New SqliteCommand("CREATE TABLE " & table.TableName & " (" & String.Join(", ", columns) & ")", con)
                        create.ExecuteNonQuery()
                    End Using
                    Using insert As New SqliteCommand("INSERT INTO " & table.TableName & " VALUES (@" & String.Join(", @", columns) & ")", con)
                        For Each row As DataRow In table.Rows
                            insert.Parameters.Clear()
                            For Each column As String In columns
                                insert.Parameters.AddWithValue("@" & column, row(column))
                            Next
                            insert.ExecuteNonQuery()
                        Next
                    End Using
                Next
                Using cmd As New SqliteCommand(SelectCommand.CommandText, con), reader As IDataReader = cmd.ExecuteReader()
                    Return Fill(dataSet, "Table", reader, 0, 0)
                End Using
            End Using
        End Function
    End Class

End Namespace
