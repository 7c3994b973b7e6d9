-- Sample data for the start command and the tests: store 1 with its warehouse 2, a supplier and
-- order PO1 of store 1, dated 2017-04-05, with three lines under two tax codes.
INSERT INTO Setup (ClientName) VALUES ('North Star');

INSERT INTO Stores (StoreCode, StoreBrandName, Address1, Address2, Address3, CityName, Pincode, LandLine, Email, TINNumber, CSTNumber, WareHouseCode, `Precision`) VALUES
(1, 'North Star Retail', '12 Market Road', 'Near Clock Tower', '', 'Pune', '411001', '020-5550101', 'store1@northstar.example', 'TIN-27110001', 'CST-27110001', 2, 2),
(2, 'North Star Warehouse', 'Plot 7, MIDC', 'Bhosari', '', 'Pune', '411026', '020-5550202', 'warehouse@northstar.example', 'TIN-27110002', 'CST-27110002', NULL, 2);

INSERT INTO StoreOptions (StoreCode, ParamKey, OptionValue) VALUES
(1, 'Precision', '2'),
(1, 'Precision4Quantity', '0'),
(1, 'InvoicePrintHeaderMessage1', 'Tax Invoice'),
(1, 'PurchaseReturnPrintHeader', 'Purchase Return');

INSERT INTO WebSettings (StoreCode, ParamKey, OptionValue) VALUES
(1, 'Precision4Cost', '2'),
(1, 'Precision4Quantity', '0');

INSERT INTO Suppliers (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPAddress3, SPCityName, SPPinCode, SPMobile, TDTINNumber) VALUES
('S001', 'Coastal Textiles', '44 Mill Lane', 'Ichalkaranji', '', 'Kolhapur', '416115', '9876543210', 'TIN-27330044');

INSERT INTO POHeaders (StoreCode, POSeries, PONumber, PODate, IsPending, SupplierCode, TransactionValidity, TotalQty, SubTotal, TotalVat, TotalAmount, UserName, Remarks) VALUES
(1, 'PO', 1, '2017-04-05', 0, 'S001', 0, 15, 2076.50, 201.33, 2277.83, 'asha', 'Deliver before month end');

INSERT INTO PODetails (StoreCode, POSeries, PONumber, LineNo, AlternateProductCodes, SizeName, Quantity, MRP, PurchasePrice, PurchaseTaxCode, VATDescription, NetAmount, Vat) VALUES
(1, 'PO', 1, 1, 'SHIRT-101', 'M', 3, 499, 125.50, 'VAT5', 'VAT 5%', 376.50, 18.83),
(1, 'PO', 1, 2, 'JEANS-202', 'L', 2, 1299, 650, 'VAT12', 'VAT 12.5%', 1300.00, 162.50),
(1, 'PO', 1, 3, 'SOCKS-303', NULL, 10, 99, 40, 'VAT5', 'VAT 5%', 400.00, 20.00);
