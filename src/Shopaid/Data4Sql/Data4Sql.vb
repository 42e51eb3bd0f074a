Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The one row of a table that a WHERE text picks.
    ''' </summary>
    Friend Module Row4Where

        Function ReadRow(ByVal TableName As String, ByVal Where As String, ByVal Con As DbConnection) As DataRow
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT * FROM " & TableName & " WHERE " & Where
            Dim Table As New DataTable
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                Table.Load(Reader)
            End Using
            Return Table.Rows(0)
        End Function

    End Module

    Public Class Store
        Public ReadOnly StoreBrandName, Address1, Address2, Address3, Pincode, TINNumber, CSTNumber As String
        Public ReadOnly City As Integer

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            Dim Row As DataRow = ReadRow("Store", Where, Con)
            StoreBrandName = Row("StoreBrandName")
            Address1 = Row("Address1")
            Address2 = Row("Address2")
            Address3 = Row("Address3")
            City = Row("City")
            Pincode = Row("Pincode")
            TINNumber = Row("TINNumber")
            CSTNumber = Row("CSTNumber")
        End Sub
    End Class

    Public Class City
        Public ReadOnly CityName As String

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            CityName = ReadRow("City", Where, Con)("CityName")
        End Sub
    End Class

    Public Class Supplier
        Public ReadOnly SupplierName, SPAddress1, SPAddress2, SPAddress3, SPPinCode, TDTINNumber, TDCSTNumber As String
        Public ReadOnly SPCity, CurrencyCode As Integer

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            Dim Row As DataRow = ReadRow("Supplier", Where, Con)
            SupplierName = Row("SupplierName")
            SPAddress1 = Row("SPAddress1")
            SPAddress2 = Row("SPAddress2")
            SPAddress3 = Row("SPAddress3")
            SPCity = Row("SPCity")
            SPPinCode = Row("SPPinCode")
            TDTINNumber = Row("TDTINNumber")
            TDCSTNumber = Row("TDCSTNumber")
            CurrencyCode = Row("CurrencyCode")
        End Sub
    End Class

    Public Class Currency
        Public ReadOnly ShortDescription As String

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            ShortDescription = ReadRow("Currency", Where, Con)("ShortDescription")
        End Sub
    End Class

    Public Class Tax
        Public ReadOnly CentralSalesTax, LocalSalesTax As Double

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            Dim Row As DataRow = ReadRow("Tax", Where, Con)
            CentralSalesTax = Row("CentralSalesTax")
            LocalSalesTax = Row("LocalSalesTax")
        End Sub
    End Class

    Public Class Setup

        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT ClientName FROM Setup"
            Return Cmd.ExecuteScalar()
        End Function

    End Class

End Namespace
