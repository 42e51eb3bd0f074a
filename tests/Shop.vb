Imports System.Web
Imports Fennoren.Web.Help

''' <summary>
''' Enters the README's example (PO TP 56 of store 1) with a test's changes, and prints a PO as the page does.
''' </summary>
<CollectionDefinition("Shop database", DisableParallelization:=True)>
Public Module Shop

    Sub Enter(ByVal ParamArray Changes As String())
        Using Con = Helper.GetConnection()
            Con.Open()
            Dim Cmd = Con.CreateCommand()
            Cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TP56.sql")) & String.Join(";", Changes)
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Function Print(Optional ByVal PONumber As Integer = 56) As RPOObleDor
        ' Mono reads all settings through ASP.NET's once a context is made, which needs an application path.
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", AppDomain.CurrentDomain.BaseDirectory)
        HttpContext.Current = New HttpContext(New HttpRequest("", "http://localhost/", ""), New HttpResponse(IO.TextWriter.Null))
        Dim I = POFormatFactory.PlugFormat("LordaTor")
        I.TransactionDate = CDate("2017-02-15")
        I.TransactionSeries = "TP"
        I.TransactionNumber = PONumber
        I.StoreCode = 1
        I.IsPending = False
        I.Type = "POCopy"
        Return I.CreatePrint()
    End Function

    Function Lines(ByVal Report As RPOObleDor) As DataRowCollection
        Return CType(Report.DataSource, DataSet).Tables("Products").Rows
    End Function

End Module
