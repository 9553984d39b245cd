-- The tests' rows: store 1 with bill A1 in full and bills for the tax rules, store 2 with its own
-- terms file and a bill with an empty discount.
INSERT INTO Setup VALUES ('Test Pharma');
INSERT INTO Store VALUES (1, '1 First Street', NULL, 'Block C', 'Nashik', '422001', '900', NULL, NULL, NULL, NULL, '27STORE1'),
    (2, '2 Second Street', NULL, NULL, 'Goa', '', NULL, NULL, NULL, NULL, NULL, NULL);
INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, BillTime, DoctorName, CustomerName, GSTNumber,
    Address1, CACityName, CAPincode, PODStateName, PODState, TaxType, CGST, SGST, IGST, UTGST, CESS, TotalVAT,
    DiscountAmount, BillAmount)
VALUES (1, '2026-12-01', 'A', 1, '09:05', 'Dr. Mehta', 'Ravi & Sons', '27RAVI', 'Lane 4', 'Nashik', '422002',
        'Maharashtra', '27', 1, 1.5, 1.5, NULL, NULL, NULL, 3, 2.5, 60),
    (1, '2026-12-01', 'T', 1, '10:00', NULL, NULL, NULL, NULL, '', '', NULL, NULL, 1, 9, 9, NULL, NULL, 0.5, 18.5, 0, 100),
    (1, '2026-12-01', 'T', 2, '10:00', NULL, NULL, NULL, NULL, '', '', NULL, NULL, 2, NULL, NULL, 18, NULL, NULL, 18, 0, 100),
    (1, '2026-12-01', 'T', 3, '10:00', NULL, NULL, NULL, NULL, '', '', NULL, NULL, 3, 9, NULL, NULL, 9, 1, 19, 0, 100),
    (1, '2026-12-01', 'T', 4, '10:00', NULL, NULL, NULL, NULL, '', '', NULL, NULL, 2, NULL, NULL, 18, NULL, 2, 20, 0, 100),
    (2, '2026-12-02', 'B', 7, '18:45', NULL, NULL, NULL, NULL, 'Goa', '', NULL, NULL, 3, 9, NULL, NULL, 9, 0, 18, NULL, 50);
INSERT INTO BillLine VALUES (1, '2026-12-01', 'A', 1, 1, 'Syrup <kids>', '3004', 'S1', '2027-01-31', 3, 10, 45, 40),
    (1, '2026-12-01', 'A', 1, 2, 'Balm', '3003', 'B2', NULL, 1, 4, 20, 17.5);
INSERT INTO BillLine SELECT StoreCode, BillDate, BillSeries, BillNumber, 1, 'Tablet', '3004', 'X', NULL, 1, 1, 10, 10
    FROM BillHeader WHERE BillSeries <> 'A';
INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter SELECT 1, StoreCode, 'BillHeaderMessage' || n, 'Message ' || n
    FROM Store, generate_series(1, 3) n;
