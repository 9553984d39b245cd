-- Sample data for the example: a client, store 1 with its bill options, and bill A105 of
-- 2026-12-01 with two lines.
INSERT INTO Setup VALUES ('A & B Pharma');
INSERT INTO Store VALUES (1, '12 Main Road', 'Near Clock Tower', NULL, 'Pune', '411001', '9800000001',
    '020-24000000', 'store1@example.com', 'DL-20B-1234', 'U24230MH2010PTC000001', '27ABCDE1234F1Z5');
INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, BillTime, DoctorName, CustomerName,
    GSTNumber, CAMobile, Address1, CACityName, CAPincode, PODStateName, PODState, TaxType, CGST, SGST,
    TotalVAT, DiscountAmount, BillAmount)
VALUES (1, '2026-12-01', 'A', 105, '10:30', 'Dr. R. Rao', 'Asha Kulkarni', '27AAAPK1234C1Z5', '9811111111',
    '4 Hill Street', 'Pune', '411002', 'Maharashtra', '27', 1, 18.45, 18.45, 36.90, 5, 236);
INSERT INTO BillLine VALUES
    (1, '2026-12-01', 'A', 105, 1, 'Paracetamol 500 mg', '3004', 'PC2301', '2027-06-30', 2, 10, 120, 118),
    (1, '2026-12-01', 'A', 105, 2, 'Cough Syrup 100 ml', '3004', 'CS0712', '2027-03-31', 1, 1, 121, 118);
INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter VALUES (1, 1, 'BillHeaderMessage1', 'Open 8 am to 10 pm'),
    (1, 1, 'BillHeaderMessage2', ''), (1, 1, 'BillHeaderMessage3', 'Free home delivery');
