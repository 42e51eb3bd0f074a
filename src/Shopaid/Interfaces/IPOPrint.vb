Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A purchase order print format: the PO it prints, and CreatePrint, which returns the filled report.
    ''' </summary>
    Public Interface IPOPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property IsPending() As Boolean
        Function CreatePrint() As Object
    End Interface

End Namespace
