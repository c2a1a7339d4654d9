Imports PrintExample

''' <summary>
''' The print job through SolriVik.CreatePrint as the example host joins it: an ASP.NET application domain
''' over a site folder made here, on the sample order and orders for the branches.
''' </summary>
Public Class PrintTests
    ' Store 2 has no brand name, only a mobile, no abbreviation and no terms of its own; supplier S02 has
    ' no city and only a mobile; its order is pending and cancelled.
    Const Branches As String =
        "INSERT INTO Store (StoreCode, StoreBrandName, Address1, Mobile, AmountPrecision) VALUES (2, '', 'Shop 3', '9876500000', 2);" &
        "INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPCity, SPPinCode, SPMobile) VALUES ('S02', 'Konkan Traders', 'Gala 9', 0, '400001', '9820011111');" &
        "INSERT INTO POHeader VALUES (2, '2026-12-03', 'PO', 7, 1, 1, 'S02', 1, 10, 1);" &
        "INSERT INTO PODetail VALUES (2, '2026-12-03', 'PO', 7, 1, 1, 'SALT', '8901000000035', 'Salt 1 kg', 1, 10, 0, 10)"

    Private Shared ReadOnly Host As PrintHost = MakeSite()

    Public Sub New()
        TestDatabase.Reset(ReadFile("sample.sql"), Branches).Close()
    End Sub

    ' The site as the web application has it: web.config pointing at the test database, the program in
    ' bin, a shared Terms.rtf and store 1's own terms.
    Private Shared Function MakeSite() As PrintHost
        Dim Site As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "site")
        Dim Terms As String = Path.Combine(Site, "shopaid", "popages", "Terms")
        Directory.CreateDirectory(Path.Combine(Site, "bin"))
        Directory.CreateDirectory(Terms)
        For Each Assembly As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            File.Copy(Assembly, Path.Combine(Site, "bin", Path.GetFileName(Assembly)), True)
        Next
        File.WriteAllText(Path.Combine(Site, "web.config"),
            "<configuration><connectionStrings><add name=""Shopaid"" connectionString=""" & ConnectionString & """ /></connectionStrings></configuration>")
        File.WriteAllText(Path.Combine(Terms, "1.rtf"), "{\rtf1 Terms of store 1}")
        File.WriteAllText(Path.Combine(Terms, "Terms.rtf"), "{\rtf1 Shared terms}")
        Return PrintHost.Create(Site)
    End Function

    <Fact>
    Public Sub PrintsTheFullOrder()
        Dim Lines As List(Of String) = Host.Print(1, #12/1/2026#, "PO", 101, False)
        For Each Expected As String In {"HrStoreName: Fennoren Mart", "cellAdd1: 12 Market Road," & vbCrLf, "cellAdd2: Camp," & vbCrLf,
                                        "cellAdd3: Pune-411001." & vbCrLf, "cellPhone: Phone No : 020-2612345" & vbCrLf, "cellTin: VAT TIN : 27100000001 ",
                                        "cellTitle: PURCHASE ORDER", "cellVendorName: Deccan Foods", "cellSupplierCode: Deccan Foods",
                                        "cellSupplierAdd: Plot 4," & vbCrLf & "MIDC," & vbCrLf & "Bhosari," & vbCrLf & "Pune-411026" & vbCrLf,
                                        "cellSupplierPhone: 020-2712345", "cellSupplierVATTIN: 27200000002", "cellPONo: FM-PO101", "xtracellPONo: FM-PO101",
                                        "cellPODate: 01/12/2026", "xtracellPODate: 01/12/2026", "XrLalSetupName: Fennoren Mart",
                                        "Products.SNo | Products.AlternateProductCodes | Products.EANCode | Products.ProductName | Products.StockOrdered | Products.PurchasePrice | Products.DiscountPer | Products.NetAmount",
                                        "1 | RICE5 | 8901000000011 | Basmati Rice 5 kg | 10 | 60.00 | 0 | 600.00",
                                        "2 | OIL1 | 8901000000028 | Sunflower Oil 1 l | 5 | 84.21 | 5 | 400.00",
                                        "cellTotalQty: 15", "cellTotalAmount: 1000.00", "CellTotGrand: 1050.00", "cellTeamsAndConditions: {\rtf1 Terms of store 1}"}
            Assert.Contains(Expected, Lines)
        Next
    End Sub

    <Fact>
    Public Sub PrintsTheBranchesOfStoreSupplierAndOrder()
        Dim Lines As List(Of String) = Host.Print(2, #12/3/2026#, "PO", 7, True)
        For Each Expected As String In {"cellTitle: PURCHASE ORDER CANCELLED", "HrStoreName: Fennoren Retail", "XrLalSetupName: Fennoren Retail",
                                        "cellPhone: Phone No : 9876500000" & vbCrLf, "cellPONo: PO7", "xtracellPONo: PO7",
                                        "cellSupplierAdd: Gala 9," & vbCrLf, "cellSupplierPhone: 9820011111", "cellTeamsAndConditions: {\rtf1 Shared terms}"}
            Assert.Contains(Expected, Lines)
        Next
    End Sub

    <Fact>
    Public Sub AnOrderThatDoesNotExistIsAnError()
        Dim Err As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Host.Print(1, #12/1/2026#, "PO", 999, False))
        Assert.Equal("Exception:-ErrNo:5No Records to Display", Err.Message)
    End Sub
End Class
