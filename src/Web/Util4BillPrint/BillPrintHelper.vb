Namespace Web.Util4BillPrint

''' <summary>Reads a bill's header and detail XML for printing.</summary>
Public Class BillPrintHelper

    Public Shared Function GetBillCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal flag As Integer) As String
        Return GetResult(con, "ssp_BillCopyHeader4Print", params)
    End Function

    Public Shared Function GetBillCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal flag As Integer) As String
        Return GetResult(con, "ssp_BillCopyDetail4Print", params)
    End Function

    ' Runs the procedure with the table's entries as named parameters and returns the reply's text.
    Private Shared Function GetResult(ByVal con As DbConnection, ByVal name As String, ByVal params As Hashtable) As String
        Dim cmd As DbCommand = con.CreateCommand()
        cmd.CommandType = CommandType.StoredProcedure
        cmd.CommandText = name
        For Each entry As DictionaryEntry In params
            Dim param As DbParameter = cmd.CreateParameter()
            param.ParameterName = CStr(entry.Key)
            param.Value = entry.Value
            cmd.Parameters.Add(param)
        Next
        Return Convert.ToString(cmd.ExecuteScalar())
    End Function

End Class
End Namespace
