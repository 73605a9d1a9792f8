Namespace Shopaid.Interfaces

''' <summary>
''' A bill print plug-in. The program that loads it sets the bill's key and calls CreatePrint,
''' which returns the filled report for the program to print or export.
''' </summary>
Public Interface IBillPrint
    Property StoreCode() As Int32
    Property TerminalNumber() As Int32
    Property TransactionDate() As DateTime
    Property TransactionNumber() As Int32
    Property TransactionSeries() As String
    Property Type() As String
    Property FilePath() As String
    Property Mode() As String

    Function CreatePrint() As Object
End Interface
End Namespace
