-- Transfer out TO 125 of 2026-12-01, valid, from store 101 to store 102, with two lines; the setup
-- row and store 101's footer message; the lines stand out of serial order. The tests change it as
-- each case needs.
DELETE FROM TransferOutDetail;
DELETE FROM TransferOutHeader;
DELETE FROM StoreOption;
DELETE FROM Setup;
DELETE FROM Store;

INSERT INTO Store VALUES
    (101, 'Mall Road', 'Fennoren', '12 Mall Road', 'Civil Lines', 'Kanpur 208001', '0512-2304455', 'TIN-101', 'CST-101', 'DL-101'),
    (102, 'Lake View', 'Norneno', '4 Lake View Street', 'Arera Hills', 'Bhopal 462001', '0755-2661020', 'TIN-102', 'CST-102', 'DL-102');

INSERT INTO Setup VALUES (1, 'Fennoren Retail', 'Retail chain', 2, 'MRP');

INSERT INTO StoreOption VALUES (0, 0, 'TOutFooterMsg', 101, 'Thank you');

INSERT INTO TransferOutHeader VALUES (101, 'TO', 125, '2026-12-01', 102, 0, 'Handle with care');

INSERT INTO TransferOutDetail VALUES
    (101, 'TO', 125, 2, 'Linen Shirt', 'SH-220', '8901234567906', 'A2201', 'White', 'L', 2, 1299.50),
    (101, 'TO', 125, 1, 'Cotton Kurta', 'KU-114', '8901234567890', 'A1140', 'Indigo', 'M', 4, 899.00);
