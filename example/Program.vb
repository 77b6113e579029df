' Does the host's part: sets the print properties, calls CreatePrint and writes the report as text.
' Usage: Example.exe fromStore toStore series number yyyy-MM-dd type
Imports System.Globalization
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.TO.Transaction

Module Program

    Function Main(ByVal args() As String) As Integer
        Try
            Dim print As ITOPrint = New Zalvivio
            print.StoreCode = Integer.Parse(args(0))
            print.ToStoreCode = Integer.Parse(args(1))
            print.TransactionSeries = args(2)
            print.TransactionNumber = Integer.Parse(args(3))
            print.TransactionDate = Date.ParseExact(args(4), "yyyy-MM-dd", CultureInfo.InvariantCulture)
            print.Type = args(5)
            Dim report As XtraReport = DirectCast(print.CreatePrint(), XtraReport)
            report.ExportToText(Console.OpenStandardOutput())
            Return 0
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module
