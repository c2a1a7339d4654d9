-- One sample purchase order for the example: store 1, series PO, number 101 of 2026-12-01.
INSERT INTO Setup (ClientName) VALUES ('Fennoren Retail');
INSERT INTO City (CityCode, CityName) VALUES (7, 'Pune');
INSERT INTO Store (StoreCode, StoreBrandName, Address1, Address2, Address3, Pincode, LandLine, Mobile, TINNumber,
                   StoreAbbrevation, AmountPrecision)
VALUES (1, 'Fennoren Mart', '12 Market Road', 'Camp', 'Pune', '411001', '020-2612345', '9876543210', '27100000001', 'FM', 2);
INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPAddress3, SPCity, SPPinCode, SPLandLine,
                      SPMobile, TDTINNumber)
VALUES ('S01', 'Deccan Foods', 'Plot 4', 'MIDC', 'Bhosari', 7, '411026', '020-2712345', '9822000000', '27200000002');
INSERT INTO POHeader (StoreCode, PODate, POSeries, PONumber, Status, TransactionValidity, SupplierCode, TotalQty,
                      TotalAmount, TotalVAT)
VALUES (1, '2026-12-01', 'PO', 101, 0, 0, 'S01', 15, 1000, 50);
INSERT INTO PODetail (StoreCode, PODate, POSeries, PONumber, Status, SNo, AlternateProductCodes, EANCode, ProductName,
                      StockOrdered, PurchasePrice, DiscountPer, NetAmount)
VALUES (1, '2026-12-01', 'PO', 101, 0, 1, 'RICE5', '8901000000011', 'Basmati Rice 5 kg', 10, 60, 0, 600),
       (1, '2026-12-01', 'PO', 101, 0, 2, 'OIL1', '8901000000028', 'Sunflower Oil 1 l', 5, 84.21, 5, 400);
