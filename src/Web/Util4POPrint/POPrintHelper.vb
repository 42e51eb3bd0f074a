Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4POPrint

    ''' <summary>
    ''' Reads a PO's header and lines as XML through the shop's stored procedures. Param holds PODate,
    ''' POSeries, PONumber, SCode and Status (pending); amounts are written in the format given.
    ''' </summary>
    Public Class POPrintHelper

        Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal Param As Hashtable, ByVal Format As String) As String
            Return GetPOCopyXML("ssp_POCopyHeaderXML", Con, Param, Format)
        End Function

        Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal Param As Hashtable, ByVal Format As String) As String
            Return GetPOCopyXML("ssp_POCopyDetailXML4Torrezo", Con, Param, Format)
        End Function

        ' The procedure's XML, or the error text when the call fails.
        Private Shared Function GetPOCopyXML(ByVal Procedure As String, ByVal Con As DbConnection, ByVal Param As Hashtable, ByVal Format As String) As String
            Try
                Dim Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = "SELECT " & Procedure & "(@PODate::date, @POSeries, @PONumber, @SCode, @Status, @Format)"
                For Each Key As String In New String() {"PODate", "POSeries", "PONumber", "SCode", "Status"}
                    Helper.AddParameter(Cmd, Key, Param(Key))
                Next
                Helper.AddParameter(Cmd, "Format", Format)
                Return Cmd.ExecuteScalar()
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
