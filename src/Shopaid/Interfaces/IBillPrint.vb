Namespace Shopaid.Interfaces
''' <summary>
''' A bill layout that the hosting web application loads: it sets the bill's store, terminal,
''' date, series, number, type, file path and mode, then asks for the filled report.
''' </summary>
Public Interface IBillPrint
    Property StoreCode As Integer
    Property TerminalNumber As Integer
    Property TransactionDate As Date
    Property TransactionNumber As Integer
    Property TransactionSeries As String
    Property Type As String
    Property FilePath As String
    Property Mode As String
    Function CreatePrint() As Object
End Interface
End Namespace
