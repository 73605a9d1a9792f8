Namespace Shopaid.Data4Sql

''' <summary>The row of the OptionGroup table that matches a filter.</summary>
Public Class OptionGroup
    Private ReadOnly Rows As DataTable

    Public Sub New(ByVal filter As String, ByVal con As DbConnection)
        Rows = Table4Sql.Read("OptionGroup", filter, con)
    End Sub
End Class

''' <summary>The row of the OptionParameter table that matches a filter.</summary>
Public Class OptionParameter
    Private ReadOnly Rows As DataTable

    Public Sub New(ByVal filter As String, ByVal con As DbConnection)
        Rows = Table4Sql.Read("OptionParameter", filter, con)
    End Sub
End Class

''' <summary>The row of the NumberSeries table that matches a filter.</summary>
Public Class NumberSeries
    Private ReadOnly Rows As DataTable

    Public Sub New(ByVal filter As String, ByVal con As DbConnection)
        Rows = Table4Sql.Read("NumberSeries", filter, con)
    End Sub
End Class

''' <summary>The client's setup.</summary>
Public Class Setup
    ''' <summary>The client's name; it names the client's logo folder.</summary>
    Public Shared Function GetClientName(ByVal con As DbConnection) As String
        Dim cmd As DbCommand = con.CreateCommand()
        cmd.CommandText = "SELECT ClientName FROM Setup"
        Return Convert.ToString(cmd.ExecuteScalar())
    End Function
End Class

Friend Module Table4Sql
    ' The rows of a table that match a filter, an SQL condition written by the caller.
    Friend Function Read(ByVal table As String, ByVal filter As String, ByVal con As DbConnection) As DataTable
        Dim cmd As DbCommand = con.CreateCommand()
        cmd.CommandText = "SELECT * FROM " & table & " WHERE " & filter
        Dim rows As New DataTable(table)
        rows.Load(cmd.ExecuteReader())
        Return rows
    End Function
End Module
End Namespace
