' Builds a printable transfer-out copy for a goods transfer between two stores, as a DevExpress
' XtraReport. Callers set the source store, destination store, transaction date, number, series
' and type through the ITOPrint properties, then call CreatePrint, which reads those backing
' fields. CreatePrint opens the connection and fetches the transfer header and detail lines as XML
' through helper calls. It then sorts the detail rows by product name and loads both stores'
' details from the same stored procedure. Finally it fills the labels and data bindings of an
' RTOPrintForZalvivio report, with store options choosing the number format and the MRP column.
Imports System.Configuration
Imports System.Data.sql
Imports System.Data
Imports System.Data.Sqlclient
Imports System.Text
Imports System.Xml
Imports Fennoren.Shopaid.Interfaces
Imports DevExpress.XtraReports.UI

Public Class Zalvivio
    Implements ITOPrint
    ''' <summary>
    ''' Set and opened by CreatePrint, then passed to every helper and option lookup made during
    ''' that call.
    ''' </summary>
    Dim Con As Common.DbConnection
    Dim Cmd As Common.DbCommand

    ''' <summary>
    ''' Backing fields for the ITOPrint properties; CreatePrint reads the store codes, transaction
    ''' date, number, series and Type, so these must be set before it is called.
    ''' </summary>
    Private Print_FilePath As String
    Private Print_ImagePath As String
    Private Print_Mode As String
    Private Print_StoreCode As Int32
    Private Print_TerminalNumber As Int32
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_ToStoreCode As Int32

    ''' <summary>
    ''' Returns the filled RTOPrintForZalvivio report as Object. A failed store-details lookup
    ''' raises an ApplicationException, and a missing XML node or attribute raises a
    ''' NullReferenceException.
    ''' </summary>
    Public Function CreatePrint() As Object Implements ITOPrint.CreatePrint

        ' Any failure in the steps below propagates to the caller; no partial report is returned.
        Try

            Dim ClientName, fromStrAddress1, fromStrAddress2, fromStoreAddress3, fromStoreDLNo, fromStoreName, FromTIN, fromStoreLandLine As String

            'Connection
            Con = Web.Help.Helper.GetConnection
            ' A helper may hand back an already open connection, so Open is called only when the
            ' state is not Open.
            If Con.State <> ConnectionState.Open Then Con.Open()

            'Fixing Number Format
            Dim Store As New Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)

            'Fnc Code 11 -ShowPrecision - 'ShowPricePrecision
            Dim FormatFnc = Web.Help.Helper.GetPrecision4FormatFnc(Store.Precision)
            ' Quantity precision for the report, derived from the source store's settings; it is
            ' passed with FormatFnc to both print helpers so header and detail values are
            ' formatted alike.
            Dim PrecisionXtraReport = Web.Help.Helper.GetPrecision4XtraReportQty(Con, False, Print_StoreCode, False, Nothing, False, Nothing)
            'Fnc Code 11 -ShowPrecision - 'ShowPricePrecision

            Dim ToSeriesNo As String = Print_TransactionSeries & Print_TransactionNumber

            'Fetch Data from Database using Helper Class

            Dim param As New Hashtable
            ' The same parameter table drives both the header and the detail query; the transfer
            ' is identified by date, number, series and the source and destination store pair.
            param.Add("ToDate", Print_TransactionDate)
            param.Add("ToNumber", Print_TransactionNumber)
            param.Add("ToStore", Print_ToStoreCode)
            param.Add("FromStore", Print_StoreCode)
            param.Add("ToSeries", Print_TransactionSeries)

            ' Returns XML whose TransferOutCopy/TransferOut element carries the header attributes
            ' read later (TransactionValidity, TransferOutDate, TotalAmount, MRPValue, Remarks).
            Dim resulthead As String = Web.Util4TOPrint.ToPrintHelper.GetTransferOutCopyHeader4Print(Con, param, FormatFnc, PrecisionXtraReport)

            param("ToDate") = Print_TransactionDate
            param("ToNumber") = Print_TransactionNumber
            param("ToStore") = Print_ToStoreCode
            param("FromStore") = Print_StoreCode
            param("ToSeries") = Print_TransactionSeries

            ' Returns XML whose root holds one element per detail line; the Order By below needs a
            ' ProductName attribute on each of them.
            Dim result As String = Web.Util4TOPrint.ToPrintHelper.GetTransferOutCopyDetail4Print(Con, param, 0, FormatFnc, PrecisionXtraReport)

            Dim XML As XDocument
            XML = XDocument.Parse(result)

            Dim resultSorted As XDocument
            resultSorted = New XDocument

            ' The root element already has a parent in XML, so XDocument.Add copies it; the copy
            ' keeps the root's name and attributes, and its children are cleared next so they can
            ' be added again in sorted order.
            resultSorted.Add(XML.Root)
            resultSorted.Root.RemoveNodes()

            ' Re-adds the original detail elements, sorted ascending by the ProductName attribute.
            ' For example, rows "Zinc", "Aloe" and "Mint" print as Aloe, Mint, Zinc. A row without
            ' ProductName raises a NullReferenceException.
            resultSorted.Root.Add(From el In XML.Root.Elements() Order By el.Attribute("ProductName").Value)

            'Fetch Data from Database using Helper Class
            Dim StoreResult As String = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            Dim storeDoc As XmlDocument

            ' The procedure's result is treated as XML only if it contains the StoreDetails tag;
            ' any other text is taken as an error message and thrown together with the procedure
            ' name.
            If StoreResult.Contains("<StoreDetails>") Then
                storeDoc = New XmlDocument
                storeDoc.LoadXml(StoreResult)
            Else
                Throw New ApplicationException(StoreResult & "-" & "ssp_GetStoreDetails4PrintOut")
            End If


            ' Only the first Store element is used; each attribute read below must exist, or the
            ' Value access fails.
            Dim storeNode As XmlNode = storeDoc.SelectSingleNode("//StoreDetails/Store")

            fromStrAddress1 = storeNode.Attributes("Address1").Value
            fromStrAddress2 = storeNode.Attributes("Address2").Value
            fromStoreAddress3 = storeNode.Attributes("Address3").Value

            fromStoreLandLine = storeNode.Attributes("LandLine").Value

            ' Client name from setup, shown at the top of the report heading.
            ClientName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            fromStoreName = storeNode.Attributes("StoreName").Value
            FromTIN = storeNode.Attributes("TINNumber").Value
            fromStoreDLNo = storeNode.Attributes("DLNumber").Value


            Dim ToStoreAddress1, ToStoreAddress2, ToStoreAddress3, ToStoreDLNumber, ToStoreName, ToTIN, ToStoreLandLine As String


            ' Same lookup and error handling as for the source store, now for the destination
            ' store.
            Dim ToResult As String = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)
            Dim ToStoreDoc As XmlDocument

            If ToResult.Contains("<StoreDetails>") Then
                ToStoreDoc = New XmlDocument
                ToStoreDoc.LoadXml(ToResult)
            Else
                Throw New ApplicationException(ToResult & "-" & "ssp_GetStoreDetails4PrintOut")
            End If

            Dim ToStorenode As XmlNode = ToStoreDoc.SelectSingleNode("//StoreDetails/Store")

            ToStoreAddress1 = ToStorenode.Attributes("Address1").Value
            ToStoreAddress2 = ToStorenode.Attributes("Address2").Value
            ToStoreAddress3 = ToStorenode.Attributes("Address3").Value

            ToStoreName = ToStorenode.Attributes("StoreName").Value
            ToTIN = ToStorenode.Attributes("TINNumber").Value
            ToStoreDLNumber = ToStorenode.Attributes("DLNumber").Value

            ToStoreLandLine = ToStorenode.Attributes("LandLine").Value

            Dim doc As New XmlDocument
            doc.LoadXml(resulthead)
            ' The XPath starts with //, so it searches the whole header document, not only below
            ' DocumentElement.
            Dim node As XmlNode = doc.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")

            ' Store option 27 for the source store; its value is printed unchanged as the greeting
            ' at the foot of the report.
            Dim Greetings As String = Web.Help.Helper.GetOptionValue(OptionTypes.Store, 27, Print_StoreCode, Con, Nothing)

            Dim print As New RTOPrintForZalvivio

            ' Passes the number format from the store's precision setting to the report's
            ' Precision parameter.
            print.Parameters("Precision").Value = FormatFnc

            'Billing Address 1

            Dim sbToStore As New StringBuilder

            ' The destination block starts with the store name, then each non-empty address line,
            ' each followed by CR LF. Phone and TIN lines end with AppendLine, and the DL line, if
            ' present, has no trailing break. For example, name "A", Address1 "X", only TIN "T"
            ' gives "A", "X", "TIN Number : T" and a trailing break.
            sbToStore.Append(ToStoreName)
            sbToStore.Append(Chr(13) & Chr(10))
            If ToStoreAddress1 <> "" Then
                sbToStore.Append(ToStoreAddress1)
                sbToStore.Append(Chr(13) & Chr(10))
            End If
            If ToStoreAddress2 <> "" Then
                sbToStore.Append(ToStoreAddress2)
                sbToStore.Append(Chr(13) & Chr(10))
            End If
            If ToStoreAddress3 <> "" Then
                sbToStore.Append(ToStoreAddress3)
                sbToStore.Append(Chr(13) & Chr(10))
            End If
            If ToStoreLandLine <> "" Then
                ' Trim strips spaces from the ends of the combined text, including any trailing
                ' spaces in the stored phone value.
                sbToStore.Append(Trim("Phone : " & ToStoreLandLine))
                sbToStore.AppendLine()
            End If
            If ToTIN <> "" Then
                sbToStore.Append(Trim("TIN Number : " & ToTIN))
                sbToStore.AppendLine()
            End If
            If ToStoreDLNumber <> "" Then
                sbToStore.Append(Trim("DL Number  : " & ToStoreDLNumber))
            End If

            print.CellToStore.Text = sbToStore.ToString

            'Billing Address 1

            Dim sbFromStore As New StringBuilder

            ' The source store block is built by the same rules as the destination block.
            sbFromStore.Append(fromStoreName)
            sbFromStore.Append(Chr(13) & Chr(10))
            If fromStrAddress1 <> "" Then
                sbFromStore.Append(fromStrAddress1)
                sbFromStore.Append(Chr(13) & Chr(10))
            End If
            If fromStrAddress2 <> "" Then
                sbFromStore.Append(fromStrAddress2)
                sbFromStore.Append(Chr(13) & Chr(10))
            End If
            If fromStoreAddress3 <> "" Then
                sbFromStore.Append(fromStoreAddress3)
                sbFromStore.Append(Chr(13) & Chr(10))
            End If
            If fromStoreLandLine <> "" Then
                sbFromStore.Append(Trim("Phone : " & fromStoreLandLine))
                sbFromStore.AppendLine()
            End If
            If FromTIN <> "" Then
                sbFromStore.Append(Trim("TIN Number : " & FromTIN))
                sbFromStore.AppendLine()
            End If
            If fromStoreDLNo <> "" Then
                sbFromStore.Append(Trim("DL Number  : " & fromStoreDLNo))
            End If

            print.CellFromStore.Text = sbFromStore.ToString

            ' The heading depends on the header's TransactionValidity: 0 prints the client name
            ' and the Type property, 1 prints the client name and a cancelled notice. Any other
            ' value leaves cellHead with the report's designed text.
            If CDbl(node.Attributes("TransactionValidity").Value) = 0 Then
                print.cellHead.Text = vbCrLf & ClientName & vbCrLf & Type & vbCrLf
            ElseIf CDbl(node.Attributes("TransactionValidity").Value) = 1 Then
                print.cellHead.Text = vbCrLf & ClientName & vbCrLf & " Transferout Copy  Cancelled" + vbCrLf
            End If

            'Setting Data to Print


            print.lblTONo.Text = ": " & ToSeriesNo
            ' The transfer date is printed as the header attribute's text, without reformatting.
            print.lblTODate.Text = " Date" & " : " & node.Attributes("TransferOutDate").Value

            print.lblTOSeries.Text = ": " & Print_TransactionSeries
            print.lblFrmStore.Text = ": " & fromStoreName
            print.lblToStore.Text = ": " & ToStoreName

            ' The sorted detail XML is loaded into a DataSet, whose tables are inferred from the
            ' element names. The report's DataMember and every binding path assume the row
            ' elements form a ProductDetail table with the named columns.
            Dim Dset As New DataSet("ProductDetail")
            Dim strrd As New IO.StringReader(resultSorted.ToString)
            Dset.ReadXml(strrd)

            print.DataSource = Dset
            print.DataMember = "ProductDetail"

            print.cellPCode.DataBindings.Add("Text", Dset, "ProductDetail.ProductCode")
            print.cellPName.DataBindings.Add("Text", Dset, "ProductDetail.ProductName")
            print.CellItemCost.DataBindings.Add("Text", Dset, "ProductDetail.ItemCost")
            print.cellBatch.DataBindings.Add("Text", Dset, "ProductDetail.BatchDescription")
            print.CellExpDate.DataBindings.Add("Text", Dset, "ProductDetail.ExpiryDate")
            print.cellPUnit.DataBindings.Add("Text", Dset, "ProductDetail.PurchaseUnit")
            print.CellQty.DataBindings.Add("Text", Dset, "ProductDetail.Quantity")
            print.cellTaxRate.DataBindings.Add("Text", Dset, "ProductDetail.PurchaseTax")
            print.cellAmount.DataBindings.Add("Text", Dset, "ProductDetail.TValue")

            ' The MRP column depends on two source-store options. With price precision set to No,
            ' the MRP precision option picks UnitMRP (also No) or MRP. With any other price
            ' precision value, MRP is bound and the caption keeps its designed text.
            Dim fPrecValue As Integer = Web.Help.Helper.GetOptionValue(OptionTypes.Store, OptionCodes.Store.Precision, Print_StoreCode, Con, Nothing)

            If fPrecValue = OptionValues.ShowPricePrecision.No Then

                Dim fPrecMRP As Integer = Web.Help.Helper.GetOptionValue(OptionTypes.Store, OptionCodes.Store.MRPPrecision, Print_StoreCode, Con, Nothing)

                If fPrecMRP = OptionValues.ShowPricePrecision.No Then
                    print.CellMrpcaption.Text = "UnitMRP"
                    print.CellNewMrp.DataBindings.Add("Text", Dset, "ProductDetail.UnitMRP")
                Else
                    print.CellMrpcaption.Text = "MRP"
                    print.CellNewMrp.DataBindings.Add("Text", Dset, "ProductDetail.MRP")
                End If
            Else
                print.CellNewMrp.DataBindings.Add("Text", Dset, "ProductDetail.MRP")
            End If


            ' Bound to the same Quantity column as the row cell; the total amount, by contrast,
            ' comes directly from the header.
            print.cellTotalQty.DataBindings.Add("Text", Dset, "ProductDetail.Quantity")
            print.cellTotAmount.Text = node.Attributes("TotalAmount").Value

            ' The customer labels show the source store and the lblStore labels show the
            ' destination store; address parts are joined by spaces and trimmed, so empty parts
            ' leave no edge spaces.
            print.lblCusName.Text = fromStoreName
            print.lblCusAddress.Text = Trim(fromStrAddress1 & " " & fromStrAddress2 & " " & fromStoreAddress3)

            ' Unlike the series-and-number label above, this shows only the transaction number.
            print.lblTrNo.Text = "Transfer Memo No   : " & Print_TransactionNumber

            ' Uses the current date from the helper, not the transaction date, formatted as
            ' day/month/year.
            print.lblTrDate.Text = "Date :" & Format(Web.Help.Helper.GetDateOnly, "dd/MM/yyyy")

            print.lblStore.Text = ToStoreName
            print.lblStrAddress.Text = Trim(ToStoreAddress1 & " " & ToStoreAddress2 & " " & ToStoreAddress3)
            ' Despite the label's name, it receives the destination store's TIN, and only when
            ' that value is not empty.
            If ToTIN <> "" Then

                print.lblDLNo.Text = Trim("TIN Number : " & ToTIN)

            End If

            print.lblMRPValue.Text = "MRPValue :" & node.Attributes("MRPValue").Value
            print.lblStatus.Text = "Goods received in good condition"
            print.lblSign.Text = "Signature & Seal"

            ' The Remarks attribute must exist on the header node; an empty value clears the label
            ' instead of printing the caption alone.
            If node.Attributes("Remarks").Value <> "" Then
                print.lblRemarks.Text = "Remarks :" & vbCrLf & node.Attributes("Remarks").Value
            Else
                print.lblRemarks.Text = ""
            End If

            print.lblGreetings.Text = Greetings

            ' Returned as Object to fit ITOPrint.CreatePrint; callers cast it to the report type
            ' to print or export it.
            Return print

        Catch ex As Exception

            Throw ex

        End Try

    End Function


    Public Property FilePath() As String Implements ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property ImagePath() As String Implements ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    Public Property Mode() As String Implements ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Public Property StoreCode() As Int32 Implements ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Int32)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Int32 Implements ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Int32)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Property ToStoreCode() As Integer Implements ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_ToStoreCode = Value
        End Set
    End Property

    ''' <summary>
    ''' Read by CreatePrint as the heading text when the transaction is valid (TransactionValidity
    ''' 0).
    ''' </summary>
    Public Property Type() As String Implements ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property
End Class
