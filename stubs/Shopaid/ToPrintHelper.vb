' Stand-in for the host's transfer-out print library (Fennoren.Web.Util4TOPrint): the transfer's
' header and lines as XML, read from PostgreSQL.
Imports Fennoren.Web.Help

Namespace Web.Util4TOPrint

    Public NotInheritable Class ToPrintHelper

        Private Const LineValue As String = "l.quantity * l.itemcost"

        ''' <summary>The transfer that the ToDate, ToNumber, ToStore, FromStore and ToSeries keys name.</summary>
        Private Shared Function TransferCommand(ByVal connection As DbConnection, ByVal params As Hashtable, ByVal selectFrom As String, ByVal orderBy As String) As DbCommand
            Return Helper.NewCommand(connection, selectFrom &
                " WHERE t.transferdate = CAST(@p0 AS date) AND t.transfernumber = @p1 AND t.tostore = @p2 AND t.fromstore = @p3 AND t.series = @p4" & orderBy,
                params("ToDate"), params("ToNumber"), params("ToStore"), params("FromStore"), params("ToSeries"))
        End Function

        ''' <summary>
        ''' &lt;TransferOutCopy&gt; with one TransferOut element, or none where there is no such
        ''' transfer. The total amount and the MRP value are summed from the lines.
        ''' </summary>
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal connection As DbConnection, ByVal params As Hashtable, ByVal formatFnc As String, ByVal qtyFormat As String) As String
            Dim copy As New XElement("TransferOutCopy")
            Using command As DbCommand = TransferCommand(connection, params,
                    "SELECT t.transferdate, t.validity, t.remarks, sums.total, sums.mrpvalue FROM transfers t CROSS JOIN LATERAL" &
                    " (SELECT coalesce(sum(" & LineValue & "), 0) AS total, coalesce(sum(l.quantity * l.mrp), 0) AS mrpvalue" &
                    " FROM transferlines l WHERE l.transferid = t.id) AS sums", "")
                Using reader As DbDataReader = command.ExecuteReader()
                    If reader.Read() Then
                        copy.Add(New XElement("TransferOut",
                            New XAttribute("TransferOutDate", Format(reader.GetDateTime(0), "dd/MM/yyyy")),
                            New XAttribute("TransactionValidity", reader.GetInt32(1)),
                            New XAttribute("TotalAmount", Format(reader.GetDecimal(3), formatFnc)),
                            New XAttribute("MRPValue", Format(reader.GetDecimal(4), formatFnc)),
                            New XAttribute("Remarks", reader.GetString(2))))
                    End If
                End Using
            End Using
            Return copy.ToString
        End Function

        ''' <summary>
        ''' One ProductDetail element a line, in line order, under a root with no attributes.
        ''' Zalvivio, the only caller, passes 0 for mode; this stand-in has no other.
        ''' </summary>
        Public Shared Function GetTransferOutCopyDetail4Print(ByVal connection As DbConnection, ByVal params As Hashtable, ByVal mode As Integer, ByVal formatFnc As String, ByVal qtyFormat As String) As String
            Dim lines As New XElement("TransferOutDetail")
            Using command As DbCommand = TransferCommand(connection, params,
                    "SELECT l.productcode, l.productname, l.itemcost, l.batchdescription, l.expirydate, l.purchaseunit," &
                    " l.quantity, l.mrp, l.unitmrp, l.purchasetax, " & LineValue &
                    " FROM transfers t JOIN transferlines l ON l.transferid = t.id", " ORDER BY l.lineno")
                Using reader As DbDataReader = command.ExecuteReader()
                    While reader.Read()
                        lines.Add(New XElement("ProductDetail",
                            New XAttribute("ProductCode", reader.GetString(0)),
                            New XAttribute("ProductName", reader.GetString(1)),
                            New XAttribute("ItemCost", Format(reader.GetDecimal(2), formatFnc)),
                            New XAttribute("BatchDescription", reader.GetString(3)),
                            New XAttribute("ExpiryDate", reader.GetString(4)),
                            New XAttribute("PurchaseUnit", reader.GetString(5)),
                            New XAttribute("Quantity", String.Format(qtyFormat, reader.GetDecimal(6))),
                            New XAttribute("MRP", Format(reader.GetDecimal(7), formatFnc)),
                            New XAttribute("UnitMRP", Format(reader.GetDecimal(8), formatFnc)),
                            New XAttribute("PurchaseTax", Format(reader.GetDecimal(9), formatFnc)),
                            New XAttribute("TValue", Format(reader.GetDecimal(10), formatFnc))))
                    End While
                End Using
            End Using
            Return lines.ToString
        End Function

    End Class

End Namespace
