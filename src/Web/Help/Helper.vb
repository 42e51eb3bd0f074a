Imports System.Configuration
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' The shop database's connection, store options and number formats.
    ''' </summary>
    Public Class Helper

        Private Shared ReadOnly ConnectionString As String = ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString

        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConnectionString)
        End Function

        Public Shared Function GetOptionValue4ParamKey(ByVal ParamKey As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.Transaction = Trans
            Cmd.CommandText = "SELECT OptionValue FROM StoreOption WHERE ParamKey = @ParamKey AND StoreCode = @StoreCode"
            AddParameter(Cmd, "ParamKey", ParamKey)
            AddParameter(Cmd, "StoreCode", StoreCode)
            Return Cmd.ExecuteScalar()
        End Function

        ''' <summary>
        ''' The format that VB's Format takes for a number of decimals: "0.00" for 2.
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Precision As Integer) As String
            Return "0." & New String("0"c, Precision)
        End Function

        Friend Shared Sub AddParameter(ByVal Cmd As DbCommand, ByVal Name As String, ByVal Value As Object)
            Dim Parameter As DbParameter = Cmd.CreateParameter()
            Parameter.ParameterName = Name
            Parameter.Value = Value
            Cmd.Parameters.Add(Parameter)
        End Sub

    End Class

End Namespace
