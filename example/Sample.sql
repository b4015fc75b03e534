-- A sample for the example: two stores, the setup row, the sending store's footer message, and
-- transfer out TO 125 of 2026-12-01 from store 101 to store 102.
-- Loading it again puts the same rows back.
DELETE FROM TransferOutDetail WHERE FromStore = 101 AND ToSeries = 'TO' AND ToNumber = 125;
DELETE FROM TransferOutHeader WHERE FromStore = 101 AND ToSeries = 'TO' AND ToNumber = 125;
DELETE FROM StoreOption WHERE StoreID = 101;
DELETE FROM Setup WHERE SetupID = 1;
DELETE FROM Store WHERE StoreCode IN (101, 102);

INSERT INTO Store VALUES
    (101, 'Mall Road', 'Fennoren', '12 Mall Road', 'Civil Lines', 'Kanpur 208001', '0512-2304455', '09876543210', 'CST/4471', 'DL-20B/118'),
    (102, 'Lake View', 'Fennoren', '4 Lake View Street', NULL, 'Bhopal 462001', '0755-2661020', '23456789012', NULL, NULL);

INSERT INTO Setup VALUES (1, 'Fennoren Retail Pvt Ltd', 'Fennoren retail chain', 2, 'MRP');

INSERT INTO StoreOption VALUES (0, 0, 'TOutFooterMsg', 101, 'Thank you. Please return the acknowledgement within 7 days.');

INSERT INTO TransferOutHeader VALUES (101, 'TO', 125, '2026-12-01', 102, 0, 'Festive stock, handle with care');

INSERT INTO TransferOutDetail VALUES
    (101, 'TO', 125, 1, 'Cotton Kurta', 'KU-114', '8901234567890', 'A1140', 'Indigo', 'M', 4, 899.00),
    (101, 'TO', 125, 2, 'Linen Shirt', 'SH-220', '8901234567906', 'A2201', 'White', 'L', 2, 1299.50),
    (101, 'TO', 125, 3, 'Denim Jeans', 'JN-310', '8901234567913', 'A3102', 'Blue', '32', 3, 1599.00);
