Imports System.Data.Common
Imports tls = Fennoren.Web.Help.Helper
Imports xrptls = Fennoren.Web.Util4POPrint.POPrintHelper

''' <summary>The order reads of the print, on the sample order and its neighbours, each off by one key.</summary>
Public Class POPrintHelperTests
    Implements IDisposable

    Const Neighbours As String =
        "INSERT INTO Store (StoreCode, AmountPrecision) VALUES (3, 0), (4, 3);" &
        "INSERT INTO POHeader VALUES (2, '2026-12-01', 'PO', 101, 0, 0, 'S01', 1, 2, 0), (1, '2026-12-02', 'PO', 101, 0, 0, 'S01', 1, 3, 0)," &
        " (1, '2026-12-01', 'PX', 101, 0, 0, 'S01', 1, 4, 0), (1, '2026-12-01', 'PO', 102, 0, 0, 'S01', 1, 5, 0), (1, '2026-12-01', 'PO', 101, 1, 0, 'S01', 1, 6, 0);" &
        "INSERT INTO PODetail VALUES (2, '2026-12-01', 'PO', 101, 0, 1, 'A', 'E', 'Other store', 1, 1, 0, 1), (1, '2026-12-02', 'PO', 101, 0, 1, 'A', 'E', 'Other date', 1, 1, 0, 1)," &
        " (1, '2026-12-01', 'PX', 101, 0, 1, 'A', 'E', 'Other series', 1, 1, 0, 1), (1, '2026-12-01', 'PO', 102, 0, 1, 'A', 'E', 'Other number', 1, 1, 0, 1)," &
        " (1, '2026-12-01', 'PO', 101, 1, 1, 'A', 'E', 'Pending', 1, 1, 0, 1)"

    Private ReadOnly Con As DbConnection = TestDatabase.Reset(ReadFile("sample.sql"), Neighbours)

    Private Shared Function Order(ByVal StoreCode As Integer, ByVal PODate As String, ByVal Series As String, ByVal Number As Integer, ByVal Status As Integer) As Hashtable
        Return New Hashtable From {{"PODate", Date.Parse(PODate)}, {"PONumber", Number}, {"SCode", StoreCode}, {"Status", Status}, {"POSeries", Series}}
    End Function

    ' Each row of the DataSet XML as Column=Value|Column=Value...
    Private Shared Function Rows(ByVal Xml As String) As List(Of String)
        Dim Data As New DataSet
        Data.ReadXml(New StringReader(Xml))
        Return (From Row As DataRow In Data.Tables(0).Rows
                Select String.Join("|", From Column As DataColumn In Data.Tables(0).Columns Select Column.ColumnName & "=" & Row(Column))).ToList()
    End Function

    <Fact>
    Public Sub HeaderIsTheOrdersRowOrNoRecordFound()
        Assert.Equal({"TransactionValidity=0|SupplierCode=S01|SupplierName=Deccan Foods|TotalQty=15|TotalAmount=1000.00|TotalVAT=50.00"},
                     Rows(xrptls.GetPOCopyHeader4Print(Con, Order(1, "2026-12-01", "PO", 101, 0), "0.00")))
        Assert.Equal("No Record Found", xrptls.GetPOCopyHeader4Print(Con, Order(1, "2026-12-01", "PO", 103, 0), "0.00"))
    End Sub

    <Theory>
    <InlineData(2, "2026-12-01", "PO", 101, 0, "2.00")>
    <InlineData(1, "2026-12-02", "PO", 101, 0, "3.00")>
    <InlineData(1, "2026-12-01", "PX", 101, 0, "4.00")>
    <InlineData(1, "2026-12-01", "PO", 102, 0, "5.00")>
    <InlineData(1, "2026-12-01", "PO", 101, 1, "6.00")>
    Public Sub HeaderIsChosenByStoreDateSeriesNumberAndStatus(ByVal StoreCode As Integer, ByVal PODate As String, ByVal Series As String,
                                                              ByVal Number As Integer, ByVal Status As Integer, ByVal TotalAmount As String)
        Dim Header As String = Assert.Single(Rows(xrptls.GetPOCopyHeader4Print(Con, Order(StoreCode, PODate, Series, Number, Status), "0.00")))
        Assert.Contains("|TotalAmount=" & TotalAmount & "|", Header)
    End Sub

    <Fact>
    Public Sub DetailIsExactlyThatOrdersLines()
        Assert.Equal({"SNo=1|AlternateProductCodes=RICE5|EANCode=8901000000011|ProductName=Basmati Rice 5 kg|StockOrdered=10|PurchasePrice=60.000|DiscountPer=0|NetAmount=600.000",
                      "SNo=2|AlternateProductCodes=OIL1|EANCode=8901000000028|ProductName=Sunflower Oil 1 l|StockOrdered=5|PurchasePrice=84.210|DiscountPer=5|NetAmount=400.000"},
                     Rows(xrptls.GetPOCopyDetail4Print(Con, Order(1, "2026-12-01", "PO", 101, 0), "0.000")))
    End Sub

    <Theory>
    <InlineData(3, "0")>
    <InlineData(4, "0.000")>
    Public Sub PrecisionIsTheStoresAmountFormat(ByVal StoreCode As Integer, ByVal Precision As String)
        Assert.Equal(Precision, tls.GetPrecision4XtraReports(Con, False, StoreCode, False, Nothing, False, Nothing))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Con.Close()
    End Sub
End Class
