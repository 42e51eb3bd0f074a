-- The README's example: the shop's client, store 1 with its options and city, a supplier, two taxes, three
-- products and PO TP 56 of store 1 dated 2017-02-15 (not pending), which ShowLordaTor.aspx prints.
-- Loading it again puts the same rows back.
TRUNCATE Setup, StoreOption, City, Currency, Store, Supplier, Tax, Product, POHeader, PODetail;

INSERT INTO Setup VALUES ('Garlalor & Sons');
INSERT INTO StoreOption VALUES (1, 'Precision', '2'), (1, 'Precision4Cost', '2'), (1, 'Precision4Quantity', '0');
INSERT INTO City VALUES (1, 'Mumbai'), (2, 'Surat');
INSERT INTO Currency VALUES (1, 'INR');
INSERT INTO Store VALUES (1, 'Garlalor Fashion', '12 Hill Road', 'Bandra West', 'Linking Road', 1, '400050', 'TIN27001', 'CST27001');
INSERT INTO Supplier VALUES ('S01', 'Demoza Textiles', '4 Ring Road', '', '', 2, '395002', 'TIN24009', '', 1);
INSERT INTO Tax VALUES (1, 'CST 2%', 2, 0), (2, 'VAT 12.5%', 0, 12.5);
INSERT INTO Product VALUES ('8901000000011', 'SG-100', 'Cotton Shirt', 799),
                           ('8901000000028', 'SG-200', 'Linen Trousers', 999.50),
                           ('8901000000035', 'SG-300', 'Wool Blazer', 2500);
INSERT INTO POHeader VALUES (1, 'TP', 56, '2017-02-15', 'S01', '2017-02-28', '2017-03-15', false);
INSERT INTO PODetail VALUES (1, 'TP', 56, '2017-02-15', 1, '8901000000011', 400, 10, 1, 0, 0, 0),
                            (1, 'TP', 56, '2017-02-15', 2, '8901000000028', 500, 4, 2, 5, 100, 0),
                            (1, 'TP', 56, '2017-02-15', 3, '8901000000035', 1250, 2, 2, 0, 0, 0);
