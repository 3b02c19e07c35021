-- Test transfers beside the sample TO5: 6 has no lines, 7 is cancelled, 8 goes to a store that doesn't exist, 9 has
-- five lines.
INSERT INTO transfer_out_header VALUES
    (2, 'TO', 6, '2016-09-30', 1, 'admin', 0, 0, ''),
    (2, 'TO', 7, '2016-09-30', 1, 'admin', 1, 0, ''),
    (2, 'TO', 8, '2016-09-30', 99, 'admin', 0, 0, ''),
    (2, 'TO', 9, '2016-09-30', 1, 'admin', 0, 0, '');

INSERT INTO transfer_out_detail VALUES
    (2, 'TO', 7, 1, 'P1001', 'Cotton Shirt', 'Blue', 'M', 1, 12.50, '', ''),
    (2, 'TO', 8, 1, 'P1001', 'Cotton Shirt', 'Blue', 'M', 1, 12.50, '', ''),
    (2, 'TO', 9, 1, 'P1001', 'Cotton Shirt', 'Blue', 'M', 1, 12.50, '', ''),
    (2, 'TO', 9, 2, 'P1002', 'Denim Jeans', 'Black', '32', 1, 40.00, '', ''),
    (2, 'TO', 9, 3, 'P1003', 'Ankle Socks', 'White', 'Free', 1, 2.25, '', ''),
    (2, 'TO', 9, 4, 'P1004', 'Linen Trousers', 'Beige', 'L', 1, 30.00, '', ''),
    (2, 'TO', 9, 5, 'P1005', 'Wool Scarf', 'Grey', 'Free', 1, 15.25, '', '');
