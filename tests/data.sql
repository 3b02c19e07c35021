-- Test transfers beside the sample TO5: 6 has no lines, 7 is cancelled, 8 goes to a store that doesn't exist.
INSERT INTO transfer_out_header VALUES
    (2, 'TO', 6, '2016-09-30', 1, 'admin', 0, 0, ''),
    (2, 'TO', 7, '2016-09-30', 1, 'admin', 1, 0, ''),
    (2, 'TO', 8, '2016-09-30', 99, 'admin', 0, 0, '');

INSERT INTO transfer_out_detail VALUES
    (2, 'TO', 7, 1, 'P1001', 'Cotton Shirt', 'Blue', 'M', 1, 12.50, '', ''),
    (2, 'TO', 8, 1, 'P1001', 'Cotton Shirt', 'Blue', 'M', 1, 12.50, '', '');
