-- Test data: transfers of 10/01/2020 from store 101, terminal 2, to store 102. TT1 is IGST
-- (TaxType 2) at two rates with cess on one line; TT2 is UTGST (TaxType 3) and cancelled.
INSERT INTO Stores (StoreCode, StoreName, StoreBrandName, Address1, CityName, StateName, GSTStateCode, GSTNumber, DecimalPlaces, QtyDecimalPlaces) VALUES
    (101, 'Test Sending Store', 'Test Brand', '1 First Street', 'Puducherry', 'Puducherry', '34', '34TEST0101A1Z1', 2, 3),
    (102, 'Test Receiving Store', NULL, '2 Second Street', 'Bengaluru', 'Karnataka', '29', '29TEST0102A1Z2', 2, 0);

INSERT INTO TransferOuts (StoreCode, TerminalNumber, TransferOutDate, Series, Number, ToStoreCode, TaxType, TransactionValidity) VALUES
    (101, 2, '2020-01-10', 'TT', 1, 102, 2, 0),
    (101, 2, '2020-01-10', 'TT', 2, 102, 3, 1);

INSERT INTO TransferOutLines (TransferOutID, SNo, ProductName, Quantity, Price, TaxRate, CessRate)
SELECT t.TransferOutID, v.SNo, v.ProductName, v.Quantity, v.Price, v.TaxRate, v.CessRate
FROM TransferOuts t JOIN (VALUES
    (1, 1, 'Test Pen', 2, 100, 12, 1),
    (1, 2, 'Test Pencil', 1, 50, 12, 0),
    (1, 3, 'Test Eraser', 4, 25, 5, 0),
    (2, 1, 'Test Ruler', 3, 10, 18, 0)
) AS v (Number, SNo, ProductName, Quantity, Price, TaxRate, CessRate) ON t.Series = 'TT' AND t.Number = v.Number;
