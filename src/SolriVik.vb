' Builds a printable purchase order report for one transaction and returns it as an object. A
' caller first sets the store code, transaction date, number, series and pending flag through the
' properties, then calls CreatePrint. CreatePrint opens a database connection, fetches the order
' header and item lines as XML text, and loads each into a DataSet. It then fills the report's
' cells from the header row and from store, supplier and city records, and binds the item rows to
' the detail band. The shared per-thread precision string is set once per call and read by the
' fetch helpers and by the grand total format.
Imports Fennoren.Shopaid.Interfaces
Imports System.Text
Imports Fennoren.Shopaid
Imports System.Data.SqlClient
Imports System.Web
Imports WOR = Fennoren.Shopaid.Reports
Imports System.IO
Imports System.IO.Ports
Imports System.Data.OleDb
Imports Fennoren.Shopaid.Data4Sql
Imports System.Data.Common
Imports tls = Fennoren.Web.Help.Helper
Imports xrptls = Fennoren.Web.Util4POPrint.POPrintHelper
''' <summary>
''' One instance carries the parameters of a single print request. CreatePrint reads them and builds
''' the report from them.
''' </summary>
Public Class SolriVik
    Implements IPOPrint
    ''' <summary>
    ''' Backing fields for the IPOPrint properties. CreatePrint reads the store code, date, number,
    ''' series and pending flag from them.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_IsPending As Boolean
    Dim Print_ImagePath As String
    ''' <summary>
    ''' Opened at the start of CreatePrint and closed in its Finally block, so it is open only while
    ''' a report is being built.
    ''' </summary>
    Dim Con As System.Data.Common.DbConnection
    Dim Cmd As System.Data.Common.DbCommand
    Dim ParentFolderName As String
    Dim ParamTable As Hashtable
    ''' <summary>
    ''' Holds the finished report object, which CreatePrint returns.
    ''' </summary>
    Dim Result As Object
    <ThreadStatic> Public Shared Precision As String
    ''' <summary>
    ''' Returns the filled report. Every failure, including an order with no header record, is
    ''' rethrown as an ApplicationException whose message carries the last step number reached.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IPOPrint.CreatePrint
        Dim StoreName, POHeader, ItemData As String
        Dim City As City
        Dim Store As Store
        Dim Supplier As Supplier
        StoreName = ""
        ' Step marker written before each stage so the wrapped error shows where it failed. For
        ' example, a failure while loading the supplier record reports "Exception:-ErrNo:11". Two
        ' separate stages both use "12".
        Dim salFlag As String = ""
        Try
            salFlag = "1"
            Con = tls.GetConnection
            If Con.State <> ConnectionState.Open Then Con.Open()

            salFlag = "2"
            Dim PODetail As New RPO4SolriVik
            Dim ParamTable As New Hashtable
            ' Turning the date into a yyyy-MM-dd string and back drops any time of day, leaving
            ' midnight on the same day before it is passed as PODate.
            Print_TransactionDate = Format$(Print_TransactionDate, "yyyy-MM-dd")
            ' Precision is per thread, so prints that run at once keep their own. It must be set before the
            ' header and detail fetches and before the grand total is formatted.
            SolriVik.Precision = tls.GetPrecision4XtraReports(Con, False, Print_StoreCode, False, Nothing, False, Nothing)
            salFlag = "3"
            ' Status is 1 when the order is pending and 0 otherwise.
            ParamTable.Add("PODate", Print_TransactionDate)
            ParamTable.Add("PONumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Status", Convert.ToInt32(Print_IsPending))
            ParamTable.Add("POSeries", Print_TransactionSeries)
            ' Series and number are joined with no separator, so series "A" and number 42 give
            ' "A42".
            Dim TrascNumber As String = Print_TransactionSeries & Print_TransactionNumber

            salFlag = "4"
            ' Both helpers return XML text. The detail is fetched even when the header turns out
            ' to be the "No Record Found" text tested below.
            POHeader = xrptls.GetPOCopyHeader4Print(Con, ParamTable, Precision)
            salFlag = "5"
            ItemData = xrptls.GetPOCopyDetail4Print(Con, ParamTable, Precision)

            If POHeader <> "No Record Found" Then

                Dim rsource As New StringReader(POHeader)
                Dim POHeaderTable As New DataSet
                POHeaderTable.ReadXml(rsource)
                salFlag = "6"
                rsource = New StringReader(ItemData)
                Dim POItemTable As New DataSet
                POItemTable.ReadXml(rsource)
                ' Renamed because DataMember and every item binding below address the rows as
                ' "Products". Without this the bindings would not find their columns.
                POItemTable.Tables(0).TableName = "Products"
                salFlag = "7"
                Store = New Store("StoreCode=" & Print_StoreCode, Con)
                salFlag = "8"
                ' The store's brand name is preferred, with the client name from setup as the
                ' fallback.
                If Store.StoreBrandName <> String.Empty Then
                    StoreName = Store.StoreBrandName
                Else
                    StoreName = Setup.GetClientName(Con)
                End If
                salFlag = "9"
                PODetail.HrStoreName.Text = StoreName

                ' Each address line ends with a comma and a line break. The pincode is appended to
                ' the third line even when Address3 is empty, which gives "-pincode.".
                If Store.Address1 <> "" Then
                    PODetail.cellAdd1.Text = Store.Address1 & "," & vbCrLf
                End If
                If Store.Address2 <> "" Then
                    PODetail.cellAdd2.Text = Store.Address2 & "," & vbCrLf
                End If
                If Store.Address3 <> "" Then
                    PODetail.cellAdd3.Text = Store.Address3
                End If

                If Store.Pincode <> String.Empty Then
                    salFlag = "10"
                    PODetail.cellAdd3.Text = PODetail.cellAdd3.Text + "-" + Store.Pincode + "." + vbCrLf
                End If
                ' Landline is shown in preference to mobile. If both are empty, the phone cell is
                ' not set.
                If Store.LandLine <> "" Then
                    PODetail.cellPhone.Text = "Phone No : " & Store.LandLine & vbCrLf
                Else
                    If Store.Mobile <> "" Then
                        PODetail.cellPhone.Text = "Phone No : " & Store.Mobile & vbCrLf
                    End If
                End If
                If Store.TINNumber <> "" Then
                    PODetail.cellTin.Text = "VAT TIN : " & Store.TINNumber & " "
                End If
                salFlag = "11"
                ' Only the first header row is used. A TransactionValidity of 1 switches the title
                ' to the cancelled form.
                If POHeaderTable.Tables(0).Rows(0)("TransactionValidity") = 1 Then
                    PODetail.cellTitle.Text = "PURCHASE ORDER CANCELLED"
                Else
                    PODetail.cellTitle.Text = "PURCHASE ORDER"
                End If
                ' Single quotes in the supplier code are doubled so it stays inside the quoted
                ' filter, for example AB'C becomes 'AB''C'.
                Supplier = New Supplier("SupplierCode='" & Replace(Convert.ToString(POHeaderTable.Tables(0).Rows(0)("SupplierCode")), "'", "''") & "'", Con)

                salFlag = "12"
                ' Both the supplier code cell and the vendor name cell receive SupplierName.
                PODetail.cellSupplierCode.Text = POHeaderTable.Tables(0).Rows(0)("SupplierName")
                PODetail.cellVendorName.Text = POHeaderTable.Tables(0).Rows(0)("SupplierName")
                Dim SupplierAddress As New StringBuilder
                If Supplier.SPAddress1 <> String.Empty Then
                    SupplierAddress.Append(Supplier.SPAddress1 + "," + vbCrLf)
                End If
                If Supplier.SPAddress2 <> String.Empty Then
                    SupplierAddress.Append(Supplier.SPAddress2 + "," + vbCrLf)
                End If
                If Supplier.SPAddress3 <> String.Empty Then
                    SupplierAddress.Append(Supplier.SPAddress3 + "," + vbCrLf)
                End If
                ' The city line is added only for a non-zero city code. It looks up the City
                ' record and prints "CityName-PinCode".
                If Supplier.SPCity <> 0 Then
                    City = New City("CityCode=" & Supplier.SPCity, Con)
                    SupplierAddress.Append(City.CityName + "-" + Supplier.SPPinCode + vbCrLf)
                End If
                PODetail.cellSupplierAdd.Text = SupplierAddress.ToString
                salFlag = "12"
                If Supplier.SPLandLine <> "" Then
                    PODetail.cellSupplierPhone.Text = Supplier.SPLandLine
                Else
                    If Supplier.SPMobile <> "" Then
                        PODetail.cellSupplierPhone.Text = Supplier.SPMobile
                    End If
                End If
                If Supplier.TDTINNumber <> "" Then
                    PODetail.cellSupplierVATTIN.Text = Supplier.TDTINNumber
                End If
                salFlag = "13"
                ' The yyyy-MM-dd string is split on "-" and reassembled as dd/MM/yyyy for both
                ' date cells.
                Dim DateParts As String() = Format$(Print_TransactionDate, "yyyy-MM-dd").Split("-")
                Dim DisplayDate As String = DateParts(2) + "/" + DateParts(1) + "/" + DateParts(0)
                PODetail.cellPODate.Text = DisplayDate
                PODetail.xtracellPODate.Text = DisplayDate
                ' When the store has an abbreviation it prefixes the order number, so "ST" and
                ' "A42" give "ST-A42".
                If Store.StoreAbbrevation <> "" Then
                    PODetail.xtracellPONo.Text = Store.StoreAbbrevation + "-" + TrascNumber
                    PODetail.cellPONo.Text = Store.StoreAbbrevation + "-" + TrascNumber
                Else
                    PODetail.xtracellPONo.Text = TrascNumber
                    PODetail.cellPONo.Text = TrascNumber
                End If

                ' The data source and member make the detail band repeat once per Products row.
                ' The bindings below then use "Products.Column" paths into the same DataSet.
                PODetail.DetailReport.DataSource = POItemTable
                PODetail.DetailReport.DataMember = "Products"
                salFlag = "14"

                PODetail.cellSNo.DataBindings.Add("Text", POItemTable, "Products.SNo")
                PODetail.cellPCodePName.DataBindings.Add("Text", POItemTable, "Products.AlternateProductCodes")
                PODetail.cellEANCode.DataBindings.Add("Text", POItemTable, "Products.EANCode")
                PODetail.cellDescription.DataBindings.Add("Text", POItemTable, "Products.ProductName")
                PODetail.cellQty.DataBindings.Add("Text", POItemTable, "Products.StockOrdered")
                PODetail.cellPurchasePrice.DataBindings.Add("Text", POItemTable, "Products.PurchasePrice")
                PODetail.cellDisPer.DataBindings.Add("Text", POItemTable, "Products.DiscountPer")
                PODetail.cellTotAmt.DataBindings.Add("Text", POItemTable, "Products.NetAmount")
                ' Totals come straight from the header row; they are not summed from the item
                ' lines.
                PODetail.cellTotalQty.Text = POHeaderTable.Tables(0).Rows(0)("TotalQty")
                PODetail.cellTotalAmount.Text = POHeaderTable.Tables(0).Rows(0)("TotalAmount")
                PODetail.XrLalSetupName.Text = StoreName
                salFlag = "15"
                ' Val reads the leading number of each value and gives 0 for non-numeric text.
                ' TotalAmount 1000 and TotalVAT 50 give 1050, which is then formatted with the
                ' thread's Precision.
                Dim CellTotGrand = Val(POHeaderTable.Tables(0).Rows(0)("TotalAmount")) + Val(POHeaderTable.Tables(0).Rows(0)("TotalVAT"))
                PODetail.CellTotGrand.Text = Format(CellTotGrand, SolriVik.Precision)
                salFlag = "16"
                ' A store-specific terms file named by store code is tried first, so store 12
                ' looks for 12.rtf. Failing that, the shared Terms.rtf is used; if neither exists
                ' the cell is left unchanged. Both paths are resolved through the current HTTP
                ' request.
                If File.Exists(HttpContext.Current.Request.MapPath("/shopaid/popages/Terms/" & Print_StoreCode & ".rtf")) = True Then
                    PODetail.cellTeamsAndConditions.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/popages/Terms/" & Print_StoreCode & ".rtf"))
                ElseIf (File.Exists(HttpContext.Current.Request.MapPath("/shopaid/popages/Terms/Terms.rtf")) = True) Then
                    PODetail.cellTeamsAndConditions.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/popages/Terms/Terms.rtf"))
                End If
                Result = PODetail

            Else

                ' This is thrown inside the Try, so the Catch rewraps it as "Exception:-ErrNo:5No
                ' Records to Display".
                Throw New ApplicationException("No Records to Display")

            End If
        Catch ex As Exception
            ' The step number and the original message are joined with no separator. Only the
            ' message text of the original exception is carried over.
            Throw New ApplicationException("Exception:-ErrNo:" & salFlag & ex.Message)
        Finally
            ' Runs on success and on failure, so the connection opened above is closed either way.
            If Con.State <> ConnectionState.Closed Then Con.Close()
        End Try
        Return Result
    End Function
    Public Property FilePath() As String Implements IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    ''' <summary>
    ''' Sent to the fetch helpers as Status, 1 for pending and 0 otherwise.
    ''' </summary>
    Public Property IsPending() As Boolean Implements IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property
    Public Property Mode() As String Implements IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    Public Property StoreCode() As Integer Implements IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' CreatePrint overwrites this field with its date-only value, so reading the property after a
    ''' print returns midnight of the same day.
    ''' </summary>
    Public Property TransactionDate() As Date Implements IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Joined with TransactionNumber to form the printed order number and sent as POSeries.
    ''' </summary>
    Public Property TransactionSeries() As String Implements IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    Public Property Type() As String Implements IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Public Property ImagePath() As String Implements IPOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

End Class
