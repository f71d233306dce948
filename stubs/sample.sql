-- Sample rows for the host's database (schema.sql): the head office/warehouse (store 1), one shop (store 2), their
-- cities, one customer, the settings that CreatePrint reads, and two bills of the shop on 2026-12-01: sale A125 with
-- three lines (two batches of one product) and return R12 of one of them.
INSERT INTO City (CityCode, CityName) VALUES (1, 'Chennai'), (2, 'Coimbatore');

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, City, Pincode, LandLine, Fax, Email, TINNumber, CSTNumber)
VALUES (1, 'Central Warehouse', 'Sample Traders Head Office', '14 Harbour Road', 'Royapuram', 'Near Fishing Harbour', 1, '600013', '044-25950011', '044-25950012', 'ho@sampletraders.example', '33100000001', 'CST-1001'),
       (2, 'Race Course Shop', 'Sample Traders', '3 Race Course Road', 'Gopalapuram', 'Opposite Park', 2, '641018', '0422-2221133', '0422-2221134', 'shop@sampletraders.example', '33100000002', 'CST-1002');

INSERT INTO Customer (CustomerCode, CustomerName, CAAddress1, CAAddress2, CAAddress3, CACity, CAPincode, CAMobile, CALandLine, CARemarks, TINNumber, CSTNumber)
VALUES (7, 'Lotus Clinic', '22 Lake View Street', 'Saibaba Colony', 'First Floor', 2, '641011', '9840012345', '0422-2440011', 'Dr. Meena', '33200000077', 'CST-7007');

INSERT INTO OptionGroup (OptionGroupCode, OptionGroupDescription) VALUES (1, 'Bill');
INSERT INTO OptionParameter (ParameterCode, OptionGroupCode, ParameterKey, ParameterValue)
VALUES (1, 1, 'BillFormat', 'ZaltaVan'), (2, 1, 'DecimalPlaces4Trans', '2'), (3, 1, 'DecimalPlaces4Reports', '2');
INSERT INTO NumberSeries (SeriesCode, SeriesName) VALUES (1, 'A'), (2, 'R');

INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, TransId, CustomerCode, CustomerName, OrderSeries, OrderNumber, OrderDate, LRNumber, DeliveryDate, Transport, AdditionalInformation, ROD, DiscountAmount, BillAmount)
VALUES (2, '2026-12-01', 'A', 125, 1, 7, 'Lotus Clinic', 'PO/', '4471', '28-11-2026', 'LR-5521', '02-12-2026', 'City Parcel Service', 'Festival offer', 0, 34.25, 2699.50),
       (2, '2026-12-01', 'R', 12, 2, 7, 'Lotus Clinic', NULL, NULL, NULL, NULL, NULL, NULL, 'Damaged in transit', NULL, NULL, 1890.00);

INSERT INTO BillDetail (StoreCode, BillDate, BillSeries, BillNumber, LineNumber, ProductCode, ProductFullName, BatchDescription, Quantity, MRP, GrossAmount, AmountWithOutProductDisc, Tax, TaxAmount)
VALUES (2, '2026-12-01', 'A', 125, 1, 101, 'Digital Thermometer', 'dt-1001', 1, 250.00, 250.00, 250.00, '12.5%', 31.25),
       (2, '2026-12-01', 'A', 125, 2, 101, 'Digital Thermometer', 'dt-1002', 2, 250.00, 500.00, 500.00, '12.5%', 62.50),
       (2, '2026-12-01', 'A', 125, 3, 205, 'Blood Pressure Monitor', 'bp-77', 1, 1800.00, 1800.00, 1800.00, '5%', 90.00),
       (2, '2026-12-01', 'R', 12, 1, 205, 'Blood Pressure Monitor', 'bp-77', 1, 1800.00, 1800.00, 1800.00, '5%', 90.00);
