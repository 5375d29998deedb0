-- An example transfer-in for the README's post: store 16 receives transaction NDTI 33 from store 1.
INSERT INTO store (store_code, store_brand_name, address1, address2, address3, city_name, pincode, land_line, mobile, fax, email, tin_number, cst_number)
VALUES (16, 'Fennoren Anna Nagar', '12, 2nd Avenue', 'Anna Nagar', 'Chennai', 'Chennai', '600040', '044-26200000', '9840000000', '', 'annanagar@example.com', '33000000016', '1016'),
       (1, 'Fennoren Distribution', 'Plot 7, SIDCO Estate', 'Guindy', '', 'Chennai', '600032', '044-22500000', '', '', '', '33000000001', '1001')
ON CONFLICT DO NOTHING;
INSERT INTO store_option VALUES (16, 'PricePrecision', '2') ON CONFLICT DO NOTHING;
INSERT INTO transfer_in (transaction_date, transaction_number, transaction_series, store_code, from_store_code, grn_series,
    transport_name, lr_number, lr_date, area_name, doc_by, ttl_mrp_value, discount_percentage, discount_amount,
    tax_description, ttl_tngst_amount, grand_total, ttl_quantity, abate, hcenvat)
VALUES ('2015-12-28', 33, 'NDTI', 16, 1, 'GRN', 'ABT Parcel', 'LR-4411', '27/12/2015', 'Chennai', 'Direct', 6639.00, '10%', 663.90,
    '5%', 322.66, 6775.77, 11, 40, 12)
ON CONFLICT DO NOTHING;
INSERT INTO transfer_in_line VALUES
    ('2015-12-28', 33, 'NDTI', 16, 1, 1, '6105', 'Shirt Cotton', 'SH101', 'FS', '40', 4, 499, 1197.60, 143.71),
    ('2015-12-28', 33, 'NDTI', 16, 1, 2, '6105', 'Shirt Cotton', 'SH101', 'FS', '30', 2, 499, 598.80, 71.86),
    ('2015-12-28', 33, 'NDTI', 16, 1, 3, '6105', 'Shirt Cotton', 'SH101', 'FS', '42', 3, 549, 988.20, 118.58),
    ('2015-12-28', 33, 'NDTI', 16, 1, 4, '6203', 'Trouser', 'TR205', 'PL', '38', 2, 999, 1198.80, 143.86)
ON CONFLICT DO NOTHING;
