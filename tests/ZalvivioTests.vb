' Prints transfers through Zalvivio as the host does, against the database that
' stubs/Shopaid/start-db.sh loads: sample transfer TO 15 of 2026-12-01 from store 1 to store 2.
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces
Imports Npgsql

''' <summary>Adds the rows the tests need beside the sample data, in series TT.</summary>
Public Class TestRows
    Public Sub New()
        Using connection As NpgsqlConnection = CType(Fennoren.Web.Help.Helper.GetConnection(), NpgsqlConnection)
            connection.Open()
            Execute(connection, "DELETE FROM transfers WHERE series = 'TT'")
            Execute(connection, "INSERT INTO stores (storecode, storename) VALUES (3, 'Lake Kiosk') ON CONFLICT DO NOTHING")
            Execute(connection, "INSERT INTO storeoptions VALUES (3, 1, 11, @p0), (3, 1, 12, @p1) ON CONFLICT DO NOTHING", "0", "1")
            ' Number 1 is cancelled with no remarks; 2 and 3 are sent by stores 2 and 3.
            For Each transfer In {({1, 1, 2, 1}), ({2, 2, 1, 0}), ({3, 3, 1, 0})}
                Execute(connection, "WITH t AS (INSERT INTO transfers (transferdate, series, transfernumber, fromstore, tostore, validity)" &
                    " VALUES ('2026-12-02', 'TT', @p0, @p1, @p2, @p3) RETURNING id)" &
                    " INSERT INTO transferlines SELECT id, 1, 'P001', 'Amoxicillin 250mg', 42, 'AM1187', '2027-03-31', 'Box', 4, 60, 6, 12 FROM t",
                    transfer(0), transfer(1), transfer(2), transfer(3))
            Next
        End Using
    End Sub

    Private Shared Sub Execute(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal ParamArray values() As Object)
        Using command As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class

Public Class ZalvivioTests
    Implements IClassFixture(Of TestRows)

    Private Shared Function Print(ByVal fromStore As Integer, ByVal toStore As Integer, ByVal series As String, ByVal number As Integer, ByVal day As Date) As String
        Dim plugIn As ITOPrint = New Fennoren.TO.Transaction.Zalvivio
        plugIn.StoreCode = fromStore
        plugIn.ToStoreCode = toStore
        plugIn.TransactionSeries = series
        plugIn.TransactionNumber = number
        plugIn.TransactionDate = day
        plugIn.Type = "Transfer Out Memo"
        ' Line ends differ by platform where Zalvivio uses AppendLine, so they are compared as LF.
        Using stream As New MemoryStream
            DirectCast(plugIn.CreatePrint(), XtraReport).ExportToText(stream)
            Return Text.Encoding.UTF8.GetString(stream.ToArray()).Replace(vbCrLf, vbLf)
        End Using
    End Function

    Private Shared Function PrintSample() As String
        Return Print(1, 2, "TO", 15, #12/1/2026#)
    End Function

    <Fact>
    Public Sub ActiveMemoPrintsHeadingLabelsAndFooter()
        Dim memo As String = PrintSample()
        Assert.Contains("Lakeside Medicals" & vbLf & "Transfer Out Memo", memo)
        Assert.Contains(": TO15", memo)
        Assert.Contains(" Date : 01/12/2026", memo)
        Assert.Contains(": Central Store" & vbLf & "To Store", memo)
        Assert.Contains("P001 | Amoxicillin 250mg | 42.00 | AM1187 | 03/27 | Box | 4.00 | 6.00 | 12.00 | 168.00", memo)
        Assert.Contains("Date :" & Format(Date.Today, "dd/MM/yyyy"), memo)
        Assert.Contains("Central Store" & vbLf & "12 Market Road  Kochi 682001" & vbLf & "Transfer Memo No   : 15" & vbLf &
                        "North Branch" & vbLf & "4 Temple Street Round North Thrissur 680001" & vbLf & "MRPValue :750.00" & vbLf &
                        "Goods received in good condition" & vbLf & "Signature & Seal", memo)
        Assert.Contains("Thank you. Visit again.", memo)
    End Sub

    <Fact>
    Public Sub CancelledTransferSaysSoInTheHeading()
        Dim memo As String = Print(1, 2, "TT", 1, #12/2/2026#)
        Assert.Contains("Lakeside Medicals" & vbLf & " Transferout Copy  Cancelled", memo)
        Assert.DoesNotContain("Transfer Out Memo", memo)
    End Sub

    ' Store 1 has Precision and MRPPrecision No, store 2 Precision Yes, store 3 only MRPPrecision Yes.
    <Theory>
    <InlineData(1, "TO", 15, "UnitMRP", "| 4.00 | 6.00 |")>
    <InlineData(2, "TT", 2, "MRP", "| 4.00 | 60.00 |")>
    <InlineData(3, "TT", 3, "MRP", "| 4.00 | 60.00 |")>
    Public Sub MrpColumnShowsUnitMrpOnlyWhenBothPrecisionOptionsAreNo(ByVal fromStore As Integer, ByVal series As String, ByVal number As Integer, ByVal caption As String, ByVal line As String)
        Dim memo As String = Print(fromStore, If(fromStore = 1, 2, 1), series, number, If(fromStore = 1, #12/1/2026#, #12/2/2026#))
        Assert.Contains("| Qty | " & caption & " | Tax |", memo)
        Assert.Contains("Amoxicillin 250mg | 42.00 | AM1187 | 03/27 | Box " & line, memo)
    End Sub

    <Fact>
    Public Sub ExpiryPrintsAsMonthAndYearAndOtherTextUnchanged()
        Dim memo As String = PrintSample()
        Assert.Contains("| ZN2291 | 11/27 |", memo)
        Assert.Contains("| CR0042 | NA |", memo)
    End Sub

    <Theory>
    <InlineData(9, 2)>
    <InlineData(1, 9)>
    Public Sub UnknownStoreRaisesTheStoreDetailsError(ByVal fromStore As Integer, ByVal toStore As Integer)
        Dim problem = Assert.Throws(Of ApplicationException)(Function() Print(fromStore, toStore, "TO", 15, #12/1/2026#))
        Assert.EndsWith("Store 9 not found-ssp_GetStoreDetails4PrintOut", problem.Message)
    End Sub

    <Fact>
    Public Sub RemarksPrintUnderTheirLabelOnlyWhenPresent()
        Assert.Contains("Remarks :" & vbLf & "Send back the empty cartons", PrintSample())
        Assert.DoesNotContain("Remarks", Print(1, 2, "TT", 1, #12/2/2026#))
    End Sub

    <Fact>
    Public Sub StoreBlocksLeaveOutEmptyPartsAndTheTinLineWithoutTin()
        Dim memo As String = PrintSample()
        Assert.Contains("Central Store" & vbLf & "12 Market Road" & vbLf & "Kochi 682001" & vbLf & "Phone : 0484-2345678" & vbLf &
                        "TIN Number : 32070012345" & vbLf & "DL Number  : KL-EKM-123/20 | ", memo)
        Assert.Contains(" | North Branch" & vbLf & "4 Temple Street" & vbLf & "Round North" & vbLf & "Thrissur 680001" & vbLf &
                        "Phone : 0487-2334455" & vbLf & "DL Number  : KL-TCR-456/21", memo)
        ' The acknowledgement prints the receiving store's TIN only where it has one.
        Assert.Contains("TIN Number : 32070012345", Print(2, 1, "TT", 2, #12/2/2026#).Split({"ACKNOWLEDGEMENT"}, StringSplitOptions.None)(1))
        Assert.DoesNotContain("TIN Number", memo.Split({"ACKNOWLEDGEMENT"}, StringSplitOptions.None)(1))
    End Sub

    <Fact>
    Public Sub LinesPrintSortedByProductName()
        Dim memo As String = PrintSample()
        Assert.InRange(memo.IndexOf("Cotton Roll"), memo.IndexOf("Amoxicillin") + 1, memo.IndexOf("Zinc Tablets") - 1)
    End Sub

    <Fact>
    Public Sub TotalsSumTheLines()
        Assert.Contains("Total | 20.50 |  | 549.63", PrintSample())
    End Sub

End Class
