Imports Fennoren.Shopaid.Interfaces

Public Class ShowLordaTor
    Inherits System.Web.UI.Page
    Dim I As IPOPrint
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The factory picks the print implementation by the format key, and every property set
        ' below goes to that object.
        I = POFormatFactory.PlugFormat("LordaTor")
        With I
            ' All transaction fields are set before CreatePrint, which runs last.
            .TransactionDate = CDate("2017-02-15")
            .TransactionSeries = "TP"
            .TransactionNumber = 56
            .StoreCode = 1
            .IsPending = False
            .Type = "POCopy"

            ' CType throws InvalidCastException if CreatePrint returns something other than an
            ' XtraReport.
            rptViewer.Report = CType(.CreatePrint, DevExpress.XtraReports.UI.XtraReport)
        End With
    End Sub

End Class
