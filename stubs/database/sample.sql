-- Sample data for the stand-in database: one store, one supplier and one posted GRN
-- (2026-12-16, series A, number 101) of three lines at two tax rates. Safe to load twice.
DELETE FROM GRNDetail WHERE StoreCode = 1;
DELETE FROM GRNHeader WHERE StoreCode = 1;
DELETE FROM IndentInfo WHERE StoreCode = 1;
DELETE FROM Store WHERE StoreCode = 1;
DELETE FROM Supplier WHERE SupplierCode = 'SUP01';

UPDATE Setup SET ClientName = 'Sample Retail Ltd', TransPrecision = 2;

INSERT INTO Store (StoreCode, Address1, Address2, Address3, City, CityName, Pincode, LandLine, StoreBrandName, DLNumber, TINNumber, CSTNumber)
VALUES (1, '12 Market Road', 'Near Bus Stand', 'Ward 4, ', 7, 'CHENNAI', '600001', '044-2345678', 'Sample Mart', 'DL-1122', 'TIN-3344', 'CST-5566');

INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPAddress3, TDCSTNumber, TDTINNumber, TDDLNumber, SPLandLine, SPMobile)
VALUES ('SUP01', 'Fresh Foods Traders', '5 Mill Street', 'Industrial Estate', 'Chennai', 'SCST-01', 'STIN-02', 'SDL-03', '', '9840012345');

INSERT INTO GRNHeader (StoreCode, GRNDate, GRNSeries, GRNNumber, SupplierCode, NetAmount, InvoiceAmount, UserName, DueDate, GRNTime,
    InvoiceNumber, InvoiceDate, PONumber, PODate, TotalItems, TotalQuantity, GrossAmount)
VALUES (1, '2026-12-16', 'A', 101, 'SUP01', 1213.80, 1213.00, 'admin', '2027-01-15', '10:30',
    'INV-778', '2026-12-14', 'PO-55', '2026-12-10', 3, 27, 1140.00);

INSERT INTO GRNDetail (StoreCode, GRNDate, GRNSeries, GRNNumber, LineNo, ProductCode, ProductName, StockReceivedNew, Units,
    PurchasePrice, PTax, MRP, STax, Amount, TotalAmount, TotalTax)
VALUES (1, '2026-12-16', 'A', 101, 1, 'P001', 'Rice 1kg', 10, 'KG', 50.00, 5.00, 60.00, 0, 500.00, 525.00, 25.00),
       (1, '2026-12-16', 'A', 101, 2, 'P002', 'Toor Dal 1kg', 5, 'KG', 80.00, 5.00, 95.00, 0, 400.00, 420.00, 20.00),
       (1, '2026-12-16', 'A', 101, 3, 'P003', 'Soap 100g', 12, 'NOS', 20.00, 12.00, 25.00, 0, 240.00, 268.80, 28.80);

INSERT INTO IndentInfo (StoreCode, GRNDate, GRNSeries, GRNNumber, TransID) VALUES (1, '2026-12-16', 'A', 101, 3);
