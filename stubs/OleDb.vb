' Stand-in for the Jet OLE DB provider, which runs only on Windows (Mono's OleDb throws
' NotImplementedException). It holds only what the forms call. In place of the Access file named
' by the connection string's Data Source, it reads the DataSet saved beside it as XML with its
' schema (db\dbff.mdb -> db/dbff.xml) and fills the table that the SELECT names.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly selectText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            selectText = selectCommandText
            connection = selectConnection
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim tableName As String = Regex.Match(selectText, "\bfrom\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim dataSource As String = Regex.Match(connection.ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim database As New DataSet
            database.ReadXml(Path.ChangeExtension(dataSource.Replace("\"c, Path.DirectorySeparatorChar), ".xml"), XmlReadMode.ReadSchema)
            Dim source As DataTable = database.Tables(tableName)
            If source Is Nothing Then
                Throw New DataException("The database has no table '" & tableName & "'.")
            End If
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            dataSet.Tables(srcTable).Merge(source)
            Return source.Rows.Count
        End Function
    End Class

End Namespace
