Namespace Web.Help

''' <summary>
''' Database access, settings and text helpers shared by the bill prints. The connection and the
''' precision come from the running program's App.config.
''' </summary>
Public Class Helper

    Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

    ''' <summary>
    ''' A new, closed connection for the "Shopaid" connection string, made by the factory its
    ''' providerName names.
    ''' </summary>
    Public Shared Function GetConnection() As DbConnection
        Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Shopaid")
        Dim con As DbConnection = DbProviderFactories.GetFactory(setting.ProviderName).CreateConnection()
        con.ConnectionString = setting.ConnectionString
        Return con
    End Function

    ''' <summary>Runs a stored procedure with one positional parameter on its own connection and returns the reply's text.</summary>
    Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal value As Object) As String
        Using con As DbConnection = GetConnection()
            con.Open()
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = name
            Dim param As DbParameter = cmd.CreateParameter()
            param.Value = value
            cmd.Parameters.Add(param)
            Return Convert.ToString(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>The store's value for an option parameter, or an empty string when it has none.</summary>
    Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Int32, ByVal con As DbConnection, ByVal transaction As DbTransaction) As String
        Dim cmd As DbCommand = con.CreateCommand()
        cmd.Transaction = transaction
        cmd.CommandText = "SELECT ParameterValue FROM OptionParameter WHERE ParameterKey = @Key AND StoreCode = @StoreCode"
        Dim param As DbParameter = cmd.CreateParameter()
        param.ParameterName = "Key"
        param.Value = key
        cmd.Parameters.Add(param)
        param = cmd.CreateParameter()
        param.ParameterName = "StoreCode"
        param.Value = storeCode
        cmd.Parameters.Add(param)
        Return Convert.ToString(cmd.ExecuteScalar())
    End Function

    ''' <summary>The Format pattern for transaction amounts, e.g. "0.00" for a precision of 2.</summary>
    Public Shared Function GetPrecision4Trans() As String
        Return "0." & New String("0"c, CInt(ConfigurationManager.AppSettings("Precision")))
    End Function

    ''' <summary>The binding format for report amounts, e.g. "{0:0.00}" for a precision of 2.</summary>
    Public Shared Function GetPrecision4Reports() As String
        Return "{0:" & GetPrecision4Trans() & "}"
    End Function

    ''' <summary>
    ''' The amount in Indian rupees and paise, e.g. 1180.5 gives
    ''' "Rupees One Thousand One Hundred Eighty and Paise Fifty Only".
    ''' </summary>
    Public Shared Function AmountInWords(ByVal amount As Double) As String
        Dim rupees As Long = CLng(Fix(amount))
        Dim paise As Long = CLng(Math.Round((amount - rupees) * 100))
        Dim words As String = "Rupees " & If(rupees = 0, "Zero", NumberInWords(rupees))
        If paise > 0 Then
            words &= " and Paise " & NumberInWords(paise)
        End If
        Return words & " Only"
    End Function

    ' Groups the number in crore, lakh, thousand and hundred.
    Private Shared Function NumberInWords(ByVal number As Long) As String
        If number >= 10000000 Then Return (NumberInWords(number \ 10000000) & " Crore " & NumberInWords(number Mod 10000000)).Trim()
        If number >= 100000 Then Return (NumberInWords(number \ 100000) & " Lakh " & NumberInWords(number Mod 100000)).Trim()
        If number >= 1000 Then Return (NumberInWords(number \ 1000) & " Thousand " & NumberInWords(number Mod 1000)).Trim()
        If number >= 100 Then Return (Ones(CInt(number \ 100)) & " Hundred " & NumberInWords(number Mod 100)).Trim()
        If number >= 20 Then Return (Tens(CInt(number \ 10)) & " " & Ones(CInt(number Mod 10))).Trim()
        Return Ones(CInt(number))
    End Function

End Class
End Namespace
