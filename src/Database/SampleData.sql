-- Sample data: transfer out TO49 of 19/06/2017 from store 6, terminal 1, to store 2, that
-- ShowMelvoTor.aspx shows.
INSERT INTO Setup (ClientName) VALUES ('Sample Traders Pvt Ltd');

INSERT INTO Stores (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, CityName, Pincode, StateName, GSTStateCode,
                    LandLine, GSTNumber, CIN, DLNumber, DecimalPlaces, QtyDecimalPlaces) VALUES
    (6, 'Anna Nagar Store', NULL, '12 Second Avenue', 'Anna Nagar', NULL, 'Chennai', '600040', 'Tamil Nadu', '33',
     '044-26161234', '33AAACS1234F1Z5', 'U52100TN2010PTC076543', 'TN-CHN-20B-1234', 2, 0),
    (2, 'RS Puram Store', NULL, '45 DB Road', 'RS Puram', NULL, 'Coimbatore', '641002', 'Tamil Nadu', '33',
     '0422-2541234', '33AAACS1234F2Z4', NULL, NULL, 2, 0);

INSERT INTO StoreOptions (StoreCode, ParamKey, ModuleID, OptionID, OptionValue) VALUES
    (6, 'TOutFooterMsg', NULL, NULL, 'Thank you. Goods once transferred are checked at the receiving store.'),
    (6, 'GSTPrintConfigColumn', NULL, NULL, '1'),
    (6, NULL, 1, 20, '0');

INSERT INTO TransferOuts (StoreCode, TerminalNumber, TransferOutDate, Series, Number, ToStoreCode, TaxType, TransactionValidity, Remarks)
    VALUES (6, 1, '2017-06-19', 'TO', 49, 2, 1, 0, 'Weekly replenishment');

INSERT INTO TransferOutLines (TransferOutID, SNo, ProductName, HSNCode, BatchDescription, ExpiryDate, PurchaseUnit, MRP, Quantity, Price, TaxRate)
SELECT TransferOutID, v.* FROM TransferOuts, (VALUES
    (1, 'Basmati Rice 5kg', '1006', 'BR0617', DATE '2018-05-31', 'BAG', 450, 10, 380, 5),
    (2, 'Herbal Toothpaste 150g', '3306', 'TP0417', DATE '2019-03-31', 'PCS', 95, 36, 72, 18),
    (3, 'Sandal Bath Soap 100g', '3401', 'SB0517', DATE '2019-04-30', 'PCS', 40, 48, 30, 18)
) AS v WHERE Series = 'TO' AND Number = 49;
