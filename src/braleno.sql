-- BRALENO database (SQLite): every table, and as a view every query object, the program uses.
-- Types follow the typed datasets: INTEGER Int32, DOUBLE Double, CURRENCY Decimal, DATETIME Date,
-- TEXT String. Number columns default to 0 and text to the empty string.

CREATE TABLE periods (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    period_end DATETIME,
    closed INTEGER DEFAULT 0
);

CREATE TABLE company_data (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    company_name TEXT DEFAULT '',
    company_city TEXT DEFAULT '',
    company_province TEXT DEFAULT '',
    company_postal_code TEXT DEFAULT '',
    company_phone TEXT DEFAULT '',
    company_fax TEXT DEFAULT '',
    company_email TEXT DEFAULT '',
    company_website TEXT DEFAULT '',
    company_address1 TEXT DEFAULT '',
    company_address2 TEXT DEFAULT '',
    charge_1_name TEXT DEFAULT '',
    charge_2_name TEXT DEFAULT ''
);

CREATE TABLE system_messages (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    invoice_message TEXT DEFAULT ''
);

-- Rates are fractions (0.05 = 5%), piggyback 1 = second tax charged on top of the first.
CREATE TABLE tax_authorities (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    first_tax_name TEXT DEFAULT '',
    first_tax_number TEXT DEFAULT '',
    first_tax_rate DOUBLE DEFAULT 0,
    second_tax_name TEXT DEFAULT '',
    second_tax_number TEXT DEFAULT '',
    second_tax_rate DOUBLE DEFAULT 0,
    piggyback INTEGER DEFAULT 0
);

-- One row of counters, written by the setup wizard (frmInvoiceNumber).
CREATE TABLE system_numbers (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    next_invoice INTEGER DEFAULT 0,
    next_payment INTEGER DEFAULT 0,
    next_po INTEGER DEFAULT 0
);

CREATE TABLE users (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    username TEXT DEFAULT '',
    password TEXT DEFAULT '',
    access_level INTEGER DEFAULT 0
);

CREATE TABLE line_codes (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    description TEXT DEFAULT '',
    level_a_discount DOUBLE DEFAULT 0,
    level_b_discount DOUBLE DEFAULT 0,
    level_c_discount DOUBLE DEFAULT 0,
    level_d_discount DOUBLE DEFAULT 0,
    level_e_discount DOUBLE DEFAULT 0,
    charge_1 DOUBLE DEFAULT 0,
    charge_2 DOUBLE DEFAULT 0
);

CREATE TABLE product_categories (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    description TEXT DEFAULT ''
);

CREATE TABLE price_categories (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    description TEXT DEFAULT ''
);

-- One row, frmPercentPriceLevels reads level_1..level_5 by position 1..5 and only UPDATEs.
CREATE TABLE percent_price_levels (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    level_1 CURRENCY DEFAULT 0,
    level_2 CURRENCY DEFAULT 0,
    level_3 CURRENCY DEFAULT 0,
    level_4 CURRENCY DEFAULT 0,
    level_5 CURRENCY DEFAULT 0
);

-- Names of the five percent levels (level_code 1..5), only UPDATEd by the code.
CREATE TABLE master_percent_levels (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    level_code INTEGER DEFAULT 0,
    level_name TEXT DEFAULT ''
);

CREATE TABLE vendors (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    name TEXT DEFAULT '',
    address1 TEXT DEFAULT '',
    address2 TEXT DEFAULT '',
    city TEXT DEFAULT '',
    province TEXT DEFAULT '',
    postal_code TEXT DEFAULT '',
    phone TEXT DEFAULT '',
    fax TEXT DEFAULT ''
);

CREATE TABLE salespeople (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Name TEXT DEFAULT ''
);

-- customer_id is the customer number the screens show and every other table refers to.
CREATE TABLE customers (
    customer_id INTEGER DEFAULT 0,
    name TEXT DEFAULT '',
    address TEXT DEFAULT '',
    city TEXT DEFAULT '',
    province TEXT DEFAULT '',
    postal_code TEXT DEFAULT '',
    notes TEXT DEFAULT '',
    price_category INTEGER DEFAULT 0,
    contact TEXT DEFAULT '',
    phone TEXT DEFAULT '',
    fax TEXT DEFAULT '',
    email TEXT DEFAULT '',
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ytd_sales CURRENCY DEFAULT 0,
    current_balance CURRENCY DEFAULT 0,
    credit_limit CURRENCY DEFAULT 0,
    discount_basis TEXT DEFAULT ''
);

CREATE TABLE discount_levels (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    customer_id INTEGER DEFAULT 0,
    discount_level INTEGER DEFAULT 0,
    line_code TEXT DEFAULT ''
);

CREATE TABLE customer_adjustments (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    adjustment_number INTEGER DEFAULT 0,
    adjustment_date DATETIME,
    salesperson TEXT DEFAULT '',
    adjustment_note TEXT DEFAULT '',
    type TEXT DEFAULT '',
    description TEXT DEFAULT '',
    amount CURRENCY DEFAULT 0,
    customer_id INTEGER DEFAULT 0,
    name TEXT DEFAULT '',
    address TEXT DEFAULT '',
    city TEXT DEFAULT '',
    province TEXT DEFAULT '',
    postal_code TEXT DEFAULT ''
);

-- One row per customer and period, made again each time Print Account Statements prints the period:
-- balances and aging buckets at the end of the period (closing = opening + the period's transactions).
CREATE TABLE customer_transaction_headers (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    customer_id INTEGER DEFAULT 0,
    period INTEGER DEFAULT 0,
    opening_balance DOUBLE DEFAULT 0,
    closing_balance DOUBLE DEFAULT 0,
    days_0_30 DOUBLE DEFAULT 0,
    days_30_60 DOUBLE DEFAULT 0,
    days_60_90 DOUBLE DEFAULT 0,
    days_90_plus DOUBLE DEFAULT 0
);

-- Account transactions of type Invoice, Debit Memo, Payment, Credit Memo (payments and credits negative).
CREATE TABLE customer_transaction_details (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    customer_id INTEGER DEFAULT 0,
    period INTEGER DEFAULT 0,
    transaction_type TEXT DEFAULT '',
    transaction_number INTEGER DEFAULT 0,
    po_number TEXT DEFAULT '',
    transaction_date DATETIME,
    amount DOUBLE DEFAULT 0
);

-- service_part 1 = left out of minimum adjustment.
CREATE TABLE inventory (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    part_number TEXT DEFAULT '',
    line_code TEXT DEFAULT '',
    category INTEGER DEFAULT 0,
    description TEXT DEFAULT '',
    vendor_number TEXT DEFAULT '',
    preferred_vendor INTEGER DEFAULT 0,
    unit_cost CURRENCY DEFAULT 0,
    absolute_minimum INTEGER DEFAULT 0,
    minimum_quantity INTEGER DEFAULT 0,
    product_multiple INTEGER DEFAULT 0,
    retail_price CURRENCY DEFAULT 0,
    taxable INTEGER DEFAULT 0,
    reorder_qty INTEGER DEFAULT 0,
    core_charge CURRENCY DEFAULT 0,
    mtd_sales CURRENCY DEFAULT 0,
    ytd_sales CURRENCY DEFAULT 0,
    service_part INTEGER DEFAULT 0
);

-- Stock quantities of each part (line_code, part_number).
CREATE TABLE qtys (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    qty_on_hand INTEGER DEFAULT 0,
    qty_on_hold INTEGER DEFAULT 0,
    qty_on_order INTEGER DEFAULT 0
);

-- Price of a part for one price category (price_categories.ID).
CREATE TABLE price_list (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    price_category INTEGER DEFAULT 0,
    price CURRENCY DEFAULT 0
);

-- Units sold of a part in a period (periods.ID).
CREATE TABLE sales_history (
    period INTEGER DEFAULT 0,
    part_number TEXT DEFAULT '',
    line_code TEXT DEFAULT '',
    sales INTEGER DEFAULT 0,
    ID INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE lost_sales (
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    qty INTEGER DEFAULT 0,
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    period INTEGER DEFAULT 0
);

-- Returned cores waiting to go back to the vendor.
CREATE TABLE core_inventory (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    quantity INTEGER DEFAULT 0
);

-- Defective parts waiting to go back to the vendor.
CREATE TABLE defective_parts (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    quantity INTEGER DEFAULT 0
);

CREATE TABLE invoice_headers (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    invoice_number INTEGER DEFAULT 0,
    customer_id INTEGER DEFAULT 0,
    salesperson_id INTEGER DEFAULT 0,
    po_number TEXT DEFAULT '',
    order_date DATETIME,
    sub_total CURRENCY DEFAULT 0,
    invoice_total CURRENCY DEFAULT 0,
    period INTEGER DEFAULT 0,
    name TEXT DEFAULT '',
    address TEXT DEFAULT '',
    city TEXT DEFAULT '',
    province TEXT DEFAULT '',
    postal_code TEXT DEFAULT '',
    tax1 CURRENCY DEFAULT 0,
    tax2 CURRENCY DEFAULT 0,
    order_note TEXT DEFAULT ''
);

CREATE TABLE invoice_details (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    invoice_number INTEGER DEFAULT 0,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    retail_price CURRENCY DEFAULT 0,
    sell_price CURRENCY DEFAULT 0,
    qty INTEGER DEFAULT 0,
    extended CURRENCY DEFAULT 0
);

-- Orders saved from the sales screen to finish later (Save Order / Open Order).
CREATE TABLE order_headers (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    order_number INTEGER DEFAULT 0,
    customer_id INTEGER DEFAULT 0,
    salesperson_id INTEGER DEFAULT 0,
    po_number TEXT DEFAULT '',
    order_date DATETIME,
    name TEXT DEFAULT '',
    address TEXT DEFAULT '',
    city TEXT DEFAULT '',
    province TEXT DEFAULT '',
    postal_code TEXT DEFAULT '',
    order_note TEXT DEFAULT ''
);

CREATE TABLE order_details (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    order_number INTEGER DEFAULT 0,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    retail_price CURRENCY DEFAULT 0,
    sell_price CURRENCY DEFAULT 0,
    qty INTEGER DEFAULT 0,
    extended CURRENCY DEFAULT 0,
    trans_type TEXT DEFAULT ''
);

CREATE TABLE payments (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    payment_number INTEGER DEFAULT 0,
    period INTEGER DEFAULT 0,
    payment_date DATETIME,
    customer_id INTEGER DEFAULT 0,
    amount_received CURRENCY DEFAULT 0
);

-- One line per purchase order item, frmReceivePO reads columns 1..6 by position.
CREATE TABLE purchase_orders (
    iD INTEGER PRIMARY KEY AUTOINCREMENT,
    po_number INTEGER DEFAULT 0,
    order_date DATETIME,
    vendor TEXT DEFAULT '',
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    unit_cost CURRENCY DEFAULT 0,
    qty_ordered INTEGER DEFAULT 0,
    qty_received INTEGER DEFAULT 0,
    core_charge CURRENCY DEFAULT 0,
    closed INTEGER DEFAULT 0
);

-- Report work table, refilled by frmAdjustMins (column name exisitng_minimum as the code writes it).
CREATE TABLE minimum_adjust_report (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    multiple INTEGER DEFAULT 0,
    absolute_minimum INTEGER DEFAULT 0,
    exisitng_minimum INTEGER DEFAULT 0,
    new_minimum INTEGER DEFAULT 0
);

-- Report work table, refilled by frmPrintReOrder.
CREATE TABLE re_order_report (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    on_hand INTEGER DEFAULT 0,
    on_hold INTEGER DEFAULT 0,
    available INTEGER DEFAULT 0,
    on_order INTEGER DEFAULT 0,
    minimum INTEGER DEFAULT 0,
    suggested_order INTEGER DEFAULT 0
);

-- Report work table, refilled by the core and defective return screens.
CREATE TABLE product_returns (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    line_code TEXT DEFAULT '',
    part_number TEXT DEFAULT '',
    description TEXT DEFAULT '',
    quantity INTEGER DEFAULT 0,
    cost CURRENCY DEFAULT 0,
    extended CURRENCY DEFAULT 0
);

-- Report work table, refilled by frmCustomerAging.
CREATE TABLE customer_aged_report (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    customer_id INTEGER DEFAULT 0,
    customer_name TEXT DEFAULT '',
    current_amount DOUBLE DEFAULT 0,
    days_30 CURRENCY DEFAULT 0,
    days_60 CURRENCY DEFAULT 0,
    days_90 CURRENCY DEFAULT 0,
    customer_total CURRENCY DEFAULT 0
);

-- Money taken since the cash drawer was last closed, one line per payment of a sale or account payment.
CREATE TABLE daily_summary (
    transaction_number INTEGER DEFAULT 0,
    customer_id INTEGER DEFAULT 0,
    transaction_type TEXT DEFAULT '',
    payment_type TEXT DEFAULT '',
    amount CURRENCY DEFAULT 0,
    ID INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE cash_drawer (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    close_date DATETIME,
    cash_total CURRENCY DEFAULT 0,
    cheque_total CURRENCY DEFAULT 0,
    credit_card_total CURRENCY DEFAULT 0,
    debit_card_total CURRENCY DEFAULT 0,
    closing_cash CURRENCY DEFAULT 0
);

CREATE TABLE drawer_process (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    close_date DATETIME,
    drawer_cash CURRENCY DEFAULT 0,
    drawer_cheque CURRENCY DEFAULT 0,
    drawer_credit CURRENCY DEFAULT 0,
    drawer_debit CURRENCY DEFAULT 0,
    system_cash CURRENCY DEFAULT 0,
    system_cheque CURRENCY DEFAULT 0,
    system_credit CURRENCY DEFAULT 0,
    system_debit CURRENCY DEFAULT 0,
    diff_cash CURRENCY DEFAULT 0,
    diff_cheque CURRENCY DEFAULT 0,
    diff_credit CURRENCY DEFAULT 0,
    diff_debit CURRENCY DEFAULT 0,
    payouts CURRENCY DEFAULT 0
);

CREATE TABLE deposits (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    deposit_date DATETIME,
    deposit_type TEXT DEFAULT '',
    deposit_amount CURRENCY DEFAULT 0,
    period INTEGER DEFAULT 0
);

CREATE VIEW master_inventory AS
SELECT i.ID, i.part_number, i.line_code, i.category, i.description, i.vendor_number,
       i.preferred_vendor, i.unit_cost, i.absolute_minimum, i.minimum_quantity, i.mtd_sales,
       i.ytd_sales, i.product_multiple, i.reorder_qty, i.retail_price, i.taxable, i.core_charge,
       c.description AS prod_cat, v.name AS vendor_name,
       q.qty_on_hand, q.qty_on_order, q.qty_on_hold
FROM inventory i
LEFT JOIN product_categories c ON c.ID = i.category
LEFT JOIN vendors v ON v.ID = i.preferred_vendor
LEFT JOIN qtys q ON q.line_code = i.line_code AND q.part_number = i.part_number;

CREATE VIEW minimum_quantities AS
SELECT i.ID, i.part_number, i.line_code, i.category, i.description, i.vendor_number,
       i.preferred_vendor, i.absolute_minimum, i.minimum_quantity, i.product_multiple,
       i.reorder_qty, i.taxable, c.description AS prod_cat, v.name AS vendor_name
FROM inventory i
LEFT JOIN product_categories c ON c.ID = i.category
LEFT JOIN vendors v ON v.ID = i.preferred_vendor;

-- Sales history of a part by period, filter on line_code and part_number.
CREATE VIEW history_by_part AS
SELECT h.period, h.sales, p.period_end, h.line_code, h.part_number
FROM sales_history h
JOIN periods p ON p.ID = h.period;

CREATE VIEW invoice_print AS
SELECT d.ID, h.invoice_number, h.customer_id, h.po_number, h.order_date, h.name, h.address,
       h.city, h.province, h.postal_code, s.Name AS salesperson, d.line_code, d.part_number,
       d.description, d.qty, h.order_note, h.sub_total, h.tax1, h.tax2, h.invoice_total,
       d.retail_price, d.sell_price, d.extended
FROM invoice_headers h
JOIN invoice_details d ON d.invoice_number = h.invoice_number
LEFT JOIN salespeople s ON s.ID = h.salesperson_id;

CREATE VIEW invoice_header_reprint AS
SELECT invoice_number, po_number, order_date, ID, invoice_total
FROM invoice_headers;

CREATE VIEW payment_print AS
SELECT p.ID, p.payment_number, p.customer_id, p.payment_date, p.amount_received,
       c.name, c.address, c.city, c.province, c.postal_code
FROM payments p
LEFT JOIN customers c ON c.customer_id = p.customer_id;

CREATE VIEW order_header_list AS
SELECT order_number, name, order_date, po_number
FROM order_headers;

-- Invoice lines costed at the current unit cost of the part, profit_percent is a fraction of sales.
CREATE VIEW sales_analysis AS
SELECT d.ID, h.order_date AS sale_date, h.name AS customer_name, d.invoice_number,
       d.line_code, d.part_number, d.description, d.qty AS quantity, d.extended AS sales,
       ROUND(d.qty * COALESCE(i.unit_cost, 0), 2) AS cost,
       ROUND(d.extended - d.qty * COALESCE(i.unit_cost, 0), 2) AS profit,
       CASE WHEN d.extended <> 0
            THEN ROUND((d.extended - d.qty * COALESCE(i.unit_cost, 0)) * 1.0 / d.extended, 4)
            ELSE 0 END AS profit_percent
FROM invoice_details d
JOIN invoice_headers h ON h.invoice_number = d.invoice_number
LEFT JOIN inventory i ON i.line_code = d.line_code AND i.part_number = d.part_number;

CREATE VIEW purchase_order_list AS
SELECT DISTINCT po_number
FROM purchase_orders
WHERE closed = 0
ORDER BY po_number;

-- Statement of a customer for a closed period: the header row with the transactions of that period.
CREATE VIEW statement_print AS
SELECT h.period, t.transaction_type, t.transaction_number, t.po_number, t.transaction_date,
       h.customer_id AS customer, p.period_end, c.name, c.address, c.city, c.province,
       c.postal_code, h.opening_balance, h.closing_balance, h.days_0_30, h.days_30_60,
       h.days_60_90, h.days_90_plus, t.amount
FROM customer_transaction_headers h
JOIN periods p ON p.ID = h.period
LEFT JOIN customers c ON c.customer_id = h.customer_id
LEFT JOIN customer_transaction_details t ON t.customer_id = h.customer_id AND t.period = h.period;

CREATE VIEW daily_summary_detail AS
SELECT d.transaction_number, d.customer_id, d.transaction_type, d.payment_type, d.amount,
       d.ID, c.name
FROM daily_summary d
LEFT JOIN customers c ON c.customer_id = d.customer_id;

INSERT INTO percent_price_levels (level_1, level_2, level_3, level_4, level_5) VALUES (0, 0, 0, 0, 0);

INSERT INTO master_percent_levels (level_code, level_name) VALUES (1, '0 %');
INSERT INTO master_percent_levels (level_code, level_name) VALUES (2, '0 %');
INSERT INTO master_percent_levels (level_code, level_name) VALUES (3, '0 %');
INSERT INTO master_percent_levels (level_code, level_name) VALUES (4, '0 %');
INSERT INTO master_percent_levels (level_code, level_name) VALUES (5, '0 %');
