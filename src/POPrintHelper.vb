Imports System.Data.Common
Imports tls = Fennoren.Web.Help.Helper

Namespace Global.Fennoren.Web.Util4POPrint
    ''' <summary>
    ''' Reads one purchase order for printing, as DataSet XML. The order is chosen by the ParamTable keys
    ''' SCode, PODate, POSeries, PONumber and Status (1 = pending, 0 = not); amounts come formatted with
    ''' the Precision format.
    ''' </summary>
    Public Class POPrintHelper
        Const OrderFilter As String = " WHERE O.StoreCode = @SCode AND O.PODate = @PODate AND O.POSeries = @POSeries" &
                                      " AND O.PONumber = @PONumber AND O.Status = @Status"

        ''' <summary>
        ''' The order's header row: TransactionValidity, SupplierCode, SupplierName, TotalQty, TotalAmount
        ''' and TotalVAT; the text "No Record Found" when no order matches.
        ''' </summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Precision As String) As String
            Dim Header As DataSet = Read4Print(Con, ParamTable, Precision,
                "SELECT O.TransactionValidity AS ""TransactionValidity"", O.SupplierCode AS ""SupplierCode""," &
                " S.SupplierName AS ""SupplierName"", O.TotalQty AS ""TotalQty"", O.TotalAmount AS ""TotalAmount""," &
                " O.TotalVAT AS ""TotalVAT"" FROM POHeader O JOIN Supplier S ON S.SupplierCode = O.SupplierCode" & OrderFilter,
                "TotalAmount", "TotalVAT")
            If Header.Tables(0).Rows.Count = 0 Then Return "No Record Found"
            Return Header.GetXml()
        End Function

        ''' <summary>The order's lines, in SNo order, under the column names that the report binds.</summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Precision As String) As String
            Return Read4Print(Con, ParamTable, Precision,
                "SELECT O.SNo AS ""SNo"", O.AlternateProductCodes AS ""AlternateProductCodes"", O.EANCode AS ""EANCode""," &
                " O.ProductName AS ""ProductName"", O.StockOrdered AS ""StockOrdered"", O.PurchasePrice AS ""PurchasePrice""," &
                " O.DiscountPer AS ""DiscountPer"", O.NetAmount AS ""NetAmount"" FROM PODetail O" & OrderFilter & " ORDER BY O.SNo",
                "PurchasePrice", "NetAmount").GetXml()
        End Function

        ' Runs the query with the ParamTable entries as parameters; the Amounts columns are formatted with
        ' Precision, the others taken as text.
        Private Shared Function Read4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Precision As String,
                                           ByVal Sql As String, ByVal ParamArray Amounts() As String) As DataSet
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = Sql
            For Each Entry As DictionaryEntry In ParamTable
                tls.AddParameter(Cmd, Entry.Key, Entry.Value)
            Next
            Dim Table As New DataTable("Table")
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                For i As Integer = 0 To Reader.FieldCount - 1
                    Table.Columns.Add(Reader.GetName(i))
                Next
                While Reader.Read()
                    Dim Row As DataRow = Table.NewRow()
                    For i As Integer = 0 To Reader.FieldCount - 1
                        If Array.IndexOf(Amounts, Reader.GetName(i)) >= 0 Then
                            Row(i) = Format(Reader(i), Precision)
                        Else
                            Row(i) = Convert.ToString(Reader(i))
                        End If
                    Next
                    Table.Rows.Add(Row)
                End While
            End Using
            Dim Result As New DataSet
            Result.Tables.Add(Table)
            Return Result
        End Function
    End Class
End Namespace
