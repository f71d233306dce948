' Stand-in for the host's plug-in interface Fennoren.Shopaid.Interfaces.IBillPrint: the bill that the host sets on
' a bill-print plug-in before it calls the plug-in's CreatePrint.
Namespace Fennoren.Shopaid.Interfaces

    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property Mode() As String
    End Interface

End Namespace
