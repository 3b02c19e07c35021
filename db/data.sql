-- Sample data: transfer TO5 of 2016-09-30 from store 2 to store 1, as Test.aspx prints it.

INSERT INTO setup (client_name) VALUES ('Bellalor Fashions');

INSERT INTO stores VALUES
    (1, 'Central', 'CTR', '12 Market Road', 'Block A', 'Chennai', '044-2345678', '33AAACT1234', 'U52100TN'),
    (2, 'Warehouse', 'WH', '7 Industrial Estate', 'Guindy', 'Chennai', '044-8765432', '33AAACW5678', 'U52100TW');

INSERT INTO option_values (store_code, option_group, option_number, param_key, option_value) VALUES
    (2, 1, 10, 'TOutFooterMsg', 'Thank you for your business'),
    (2, 1, 20, 'TaxFreeTransferOut', '0');

INSERT INTO transfer_out_header VALUES
    (2, 'TO', 5, '2016-09-30', 1, 'admin', 0, 6.44, 'Festival stock');

INSERT INTO transfer_out_detail VALUES
    (2, 'TO', 5, 1, 'P1001', 'Cotton Shirt', 'Blue', 'M', 3, 12.50, '5.00', 'VAT 5%'),
    (2, 'TO', 5, 2, 'P1002', 'Denim Jeans', 'Black', '32', 2, 40.00, '5.00', 'VAT 5%'),
    (2, 'TO', 5, 3, 'P1003', 'Ankle Socks', 'White', 'Free', 5, 2.25, '5.00', 'VAT 5%');
