-- Sample rows for the example: bill IS1 of 1 December 2026 from store 1 to store 2, with two
-- billed items, the second with two components. Loading it again replaces these rows.
DELETE FROM BillDetail WHERE StoreCode = 1;
DELETE FROM BillHeader WHERE StoreCode = 1;
DELETE FROM Store WHERE StoreCode IN (1, 2);
DELETE FROM Setup WHERE SetupID = 1;
DELETE FROM OptionGroup WHERE OptionGroupID = 1;
DELETE FROM OptionParameter WHERE OptionParameterID = 1;
DELETE FROM NumberSeries WHERE SeriesName = 'IS';

INSERT INTO Setup (SetupID, ClientName, Information) VALUES (1, 'North Star', 'Telva Lio');
INSERT INTO OptionGroup (OptionGroupID, OptionGroupDescription) VALUES (1, 'Bill');
INSERT INTO OptionParameter (OptionParameterID, ParameterKey, ParameterValue) VALUES (1, 'BillFormat', 'AlvaVex');
INSERT INTO NumberSeries (SeriesName) VALUES ('IS');

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, CityName, Pincode, LandLine, Fax, TINNumber, CSTNumber, Precision)
VALUES (1, 'Anna Nagar Stores', 'North Star Jewels', '12 Main St', 'Block B', 'Chennai', '600040', '044-2626', '044-2627', '33AAA', 'CST-1', 2);
INSERT INTO Store (StoreCode, StoreName, Address1, Address3, CityName, Pincode, Mobile, TINNumber, CSTNumber, Precision)
VALUES (2, 'Town Hall Branch', '5 Hall Rd', 'Near Park', 'Madurai', '625001', '98400 12345', '33BBB', 'CST-2', 2);

INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, CustomerCode, BillAmount, OrderReference, AdditionalInformation, ROD)
VALUES (1, '2026-12-01', 'IS', 1, 2, 1996.00, 'PO7;30/11', 'Festival stock', -0.05);

INSERT INTO BillDetail (StoreCode, BillDate, BillSeries, BillNumber, SNo, BilledSNo, ProductFullName, Weight, Quantity, Rate, BillAmount, Tax, TaxAmount, TransactionAmount) VALUES
    (1, '2026-12-01', 'IS', 1, 1, 1, 'Gold Ring', 4.5, 2, 150.5, 301, 5, 15.05, 316.05),
    (1, '2026-12-01', 'IS', 1, 2, 2, 'Necklace Set', 10, 1, 800, 800, 5, 40, 840),
    (1, '2026-12-01', 'IS', 1, 3, 2, 'Chain', 8, 1, 500, 500, 5, 25, 525),
    (1, '2026-12-01', 'IS', 1, 4, 2, 'Pendant', 2, 1, 300, 300, 5, 15, 315);
