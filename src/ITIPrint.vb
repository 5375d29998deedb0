Namespace Global.Fennoren.Shopaid.Interfaces
    ''' <summary>
    ''' A transfer-in print format: takes the transaction's keys and builds its report.
    ''' </summary>
    Public Interface ITIPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property Type() As String
        Property TransactionSeries() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionNumber() As Integer
        Property FromStoreCode() As Integer
        Property TransactionDate() As Date
    End Interface
End Namespace
