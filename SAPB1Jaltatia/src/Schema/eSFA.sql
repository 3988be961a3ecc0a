-- The eSFA database: the tables and views the ERP plug-in reads and writes, and Cytenor's sequences.
-- Plain T-SQL; runs on SQL Server and through the SQL Server stand-in (stubs/SqlServerStandIn).

CREATE TABLE DB_SEQUENCE (
    name varchar(50) NOT NULL PRIMARY KEY,
    value bigint NOT NULL
);
GO

CREATE TABLE t_user (
    user_id varchar(20) NOT NULL PRIMARY KEY,
    vendedor_id int NULL
);
GO

CREATE TABLE T_USER_X_T_SYSTEM_COMPANY (
    user_id varchar(20) NOT NULL,
    system_company_id varchar(20) NOT NULL,
    role_id varchar(20) NULL,
    PRIMARY KEY (user_id, system_company_id)
);
GO

CREATE TABLE t_route (
    route_id varchar(20) NOT NULL PRIMARY KEY,
    sale_employee_id varchar(20) NULL
);
GO

CREATE TABLE t_customer (
    customer_id varchar(20) NOT NULL PRIMARY KEY,
    groupNum int NULL
);
GO

CREATE TABLE t_account (
    account_id varchar(30) NOT NULL PRIMARY KEY,
    GLAccount varchar(30) NULL
);
GO

CREATE TABLE t_invoice (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    doc_num int NULL,
    series varchar(10) NULL,
    serie_type varchar(10) NULL,
    doc_type char(1) NULL,
    object_type varchar(5) NULL,
    canceled char(1) NULL,
    hand_written char(1) NULL,
    printed char(1) NULL,
    confirmed char(1) NULL,
    doc_status char(1) NULL,
    sync char(1) NULL,
    doc_date datetime NULL,
    doc_due_date datetime NULL,
    create_date datetime NULL,
    tax_date datetime NULL,
    update_date datetime NULL,
    closing_date datetime NULL,
    vat_date datetime NULL,
    cancel_date datetime NULL,
    doc_time int NULL,
    card_code varchar(20) NULL,
    card_name varchar(100) NULL,
    nit varchar(20) NULL,
    address varchar(254) NULL,
    address2 varchar(254) NULL,
    vat_sum numeric(19,6) NULL,
    vat_sum_fc numeric(19,6) NULL,
    disc_percent numeric(19,6) NULL,
    disc_sum numeric(19,6) NULL,
    disc_sum_fc numeric(19,6) NULL,
    doc_curr varchar(3) NULL,
    doc_rate numeric(19,6) NULL,
    doc_total numeric(19,6) NULL,
    doc_total_fc numeric(19,6) NULL,
    paid_to_date numeric(19,6) NULL,
    paid_fc numeric(19,6) NULL,
    paid_sum numeric(19,6) NULL,
    paid_sum_fc numeric(19,6) NULL,
    ref1 varchar(20) NULL,
    ref2 varchar(20) NULL,
    comments varchar(254) NULL,
    slp_code varchar(20) NULL,
    route_id varchar(20) NULL,
    doc_entry_hh int NULL,
    target_doc_num int NULL,
    target_series varchar(10) NULL,
    payment_method_id varchar(10) NULL,
    esfa_status char(1) NULL,
    error_code varchar(2) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

CREATE TABLE t_invoice_row (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    line_num int NOT NULL,
    target_type int NULL,
    target_entry int NULL,
    base_ref int NULL,
    base_type int NULL,
    base_entry int NULL,
    base_line int NULL,
    line_status char(1) NULL,
    item_code varchar(20) NULL,
    description varchar(100) NULL,
    quantity numeric(19,6) NULL,
    ship_date datetime NULL,
    open_qty numeric(19,6) NULL,
    price numeric(19,6) NULL,
    currency varchar(3) NULL,
    rate numeric(19,6) NULL,
    disc_prcnt numeric(19,6) NULL,
    line_total numeric(19,6) NULL,
    total_frgn numeric(19,6) NULL,
    open_sum numeric(19,6) NULL,
    open_sum_fc numeric(19,6) NULL,
    whs_code varchar(8) NULL,
    slp_code varchar(20) NULL,
    commission numeric(19,6) NULL,
    tax_status char(1) NULL,
    vat_prcnt numeric(19,6) NULL,
    tax_type char(1) NULL,
    tax_code varchar(8) NULL,
    vat_sum numeric(19,6) NULL,
    vat_sum_frgn numeric(19,6) NULL,
    base_qty numeric(19,6) NULL,
    base_open_qty numeric(19,6) NULL,
    family_id varchar(20) NULL,
    family_dsc varchar(100) NULL,
    brand_id varchar(20) NULL,
    brand_dsc varchar(100) NULL,
    flavor_id varchar(20) NULL,
    flavor_dsc varchar(100) NULL,
    promotional char(1) NULL,
    selling_um varchar(20) NULL,
    acct_code varchar(20) NULL,
    stock_um varchar(20) NULL,
    selling_qty numeric(19,6) NULL,
    PRIMARY KEY (doc_entry, system_company_id, line_num)
);
GO

CREATE TABLE t_inv_serie_x_row (
    doc_entry int NOT NULL,
    line_num int NOT NULL,
    serie_num varchar(50) NOT NULL,
    PRIMARY KEY (doc_entry, line_num, serie_num)
);
GO

CREATE TABLE T_FEL (
    series varchar(10) NOT NULL,
    doc_num int NOT NULL,
    fel_preimpreso varchar(50) NULL,
    fel_serie varchar(50) NULL,
    fel_aut varchar(100) NULL,
    adenda1 nvarchar(4000) NULL,
    address varchar(254) NULL,
    card_name varchar(100) NULL,
    PRIMARY KEY (series, doc_num)
);
GO

CREATE TABLE t_credit_note (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    doc_num int NULL,
    series varchar(10) NULL,
    base_doc_num int NULL,
    base_series varchar(10) NULL,
    canceled char(1) NULL,
    hand_written char(1) NULL,
    doc_date datetime NULL,
    doc_due_date datetime NULL,
    card_code varchar(20) NULL,
    slp_code varchar(20) NULL,
    comments varchar(254) NULL,
    esfa_status char(1) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

CREATE TABLE t_credit_note_row (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    line_num int NOT NULL,
    PRIMARY KEY (doc_entry, system_company_id, line_num)
);
GO

CREATE TABLE t_payment (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    doc_date datetime NULL,
    card_code varchar(20) NULL,
    slp_code varchar(20) NULL,
    hand_written char(1) NULL,
    esfa_status char(1) NULL,
    error_code varchar(2) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

CREATE TABLE t_payment_invoices (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    inv_serie varchar(10) NOT NULL,
    inv_doc_num int NOT NULL,
    dep_serie varchar(10) NULL,
    dep_doc_num int NULL,
    sum_applied numeric(19,6) NULL,
    deposit_sum numeric(19,6) NULL,
    PRIMARY KEY (doc_entry, system_company_id, inv_serie, inv_doc_num)
);
GO

CREATE TABLE t_payment_x_deposit (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    inv_serie varchar(10) NOT NULL,
    inv_doc_num int NOT NULL,
    dep_serie varchar(10) NULL,
    dep_doc_num int NULL,
    deposit_num varchar(30) NOT NULL,
    deposit_date datetime NULL,
    bank_id varchar(10) NULL,
    sum_applied numeric(19,6) NULL,
    deposit_sum numeric(19,6) NULL,
    link_date datetime NULL,
    PRIMARY KEY (doc_entry, system_company_id, inv_serie, inv_doc_num, deposit_num)
);
GO

CREATE TABLE t_payment_checks (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    inv_serie varchar(10) NOT NULL,
    inv_doc_num int NOT NULL,
    dep_serie varchar(10) NULL,
    dep_doc_num int NULL,
    check_num varchar(20) NOT NULL,
    check_date datetime NULL,
    banck_code varchar(10) NULL,
    check_sum numeric(19,6) NULL,
    sum_applied numeric(19,6) NULL,
    trnsfrable char(1) NULL,
    deposit_sum numeric(19,6) NULL,
    PRIMARY KEY (doc_entry, system_company_id, inv_serie, inv_doc_num, check_num)
);
GO

CREATE TABLE t_bank_deposit (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    serie_id varchar(10) NULL,
    doc_num int NULL,
    user_id varchar(20) NULL,
    bank_id varchar(10) NULL,
    account_num varchar(30) NULL,
    receipt_num varchar(30) NULL,
    cash_sum numeric(19,6) NULL,
    check_sum numeric(19,6) NULL,
    date_ datetime NULL,
    esfa_status char(1) NULL,
    comments varchar(100) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

-- One row per bank slip of a deposit: the sub-deposits.
CREATE TABLE t_bank_deposit_row (
    doc_entry int NOT NULL,
    bank_id varchar(10) NULL,
    account_num varchar(30) NULL,
    receipt_num varchar(30) NULL,
    cash_sum numeric(19,6) NULL,
    esfa_status char(1) NULL,
    comments varchar(1000) NULL
);
GO

-- The sub-deposits with their deposit's series and number and the account's GL account.
CREATE VIEW vista_consola_subdepositos AS
SELECT d.doc_entry, d.system_company_id, d.serie_id, d.doc_num, d.user_id,
       r.bank_id, r.account_num, r.receipt_num, r.cash_sum, r.esfa_status, r.comments,
       a.GLAccount
  FROM t_bank_deposit d
 INNER JOIN t_bank_deposit_row r ON r.doc_entry = d.doc_entry
  LEFT JOIN t_account a ON a.account_id = r.account_num;
GO

-- The documents cBase's sync loops send through the plug-in's senders (SyncSalesOrders, SyncInventoryTranfers,
-- SyncDraftTransfers): a header per document, keyed on doc_entry and system_company_id, its lines in the
-- table named <header>_row, and esfa_status ('0' pending, '1' sent, '-' failed), vm_reference (the ERP key)
-- and error_description written back. t_sale_order and t_movbode are named by the plug-in (SomethingToDo);
-- the other tables' names say what their columns hold.

-- Sales orders (SendPureSalesOrder "1"); slp_code is the t_user.user_id of the salesperson.
CREATE TABLE t_sale_order (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    doc_num int NULL,
    series varchar(10) NULL,
    canceled char(1) NULL,
    hand_written char(1) NULL,
    doc_date datetime NULL,
    doc_due_date datetime NULL,
    card_code varchar(20) NULL,
    slp_code varchar(20) NULL,
    comments varchar(254) NULL,
    esfa_status char(1) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

CREATE TABLE t_sale_order_row (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    line_num int NOT NULL,
    item_code varchar(20) NULL,
    quantity numeric(19,6) NULL,
    price numeric(19,6) NULL,
    whs_code varchar(8) NULL,
    PRIMARY KEY (doc_entry, system_company_id, line_num)
);
GO

-- Warehouse movements of a route, sent as stock-transfer drafts (SendPureSalesOrder other than "1").
CREATE TABLE t_movbode (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    esfa_series varchar(10) NULL,
    esfa_doc_num int NULL,
    fecha datetime NULL,
    doc_due_date datetime NULL,
    route_id varchar(20) NULL,
    card_code varchar(20) NULL,
    card_name varchar(100) NULL,
    esfa_status char(1) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

-- Lines: the quantity of a part requested for a warehouse (sede).
CREATE TABLE t_movbode_row (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    line_num int NOT NULL,
    sede varchar(8) NULL,
    part_id varchar(20) NULL,
    req_qty numeric(19,6) NULL,
    PRIMARY KEY (doc_entry, system_company_id, line_num)
);
GO

-- Inventory transfers of a route from a warehouse to a location; doc_type 'TR' takes user_name as
-- "<request DocEntry>|<request UDO DocEntry>|<UDO line>".
CREATE TABLE t_inventory_transfer (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    route_id varchar(20) NULL,
    user_id varchar(20) NULL,
    user_name varchar(100) NULL,
    type_document varchar(254) NULL,
    doc_type varchar(5) NULL,
    date_ datetime NULL,
    warehouse_id varchar(8) NULL,
    location_id varchar(8) NULL,
    esfa_status char(1) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

-- Lines: item and quantity; erp is the line of the base transfer request.
CREATE TABLE t_inventory_transfer_row (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    line_num int NOT NULL,
    item_id varchar(20) NULL,
    qty_product numeric(19,6) NULL,
    erp int NULL,
    PRIMARY KEY (doc_entry, system_company_id, line_num)
);
GO

-- Transfer drafts (SendDraftTransfer).
CREATE TABLE t_draft_transfer (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    fecha datetime NULL,
    esfa_status char(1) NULL,
    error_description varchar(100) NULL,
    vm_reference varchar(20) NULL,
    PRIMARY KEY (doc_entry, system_company_id)
);
GO

CREATE TABLE t_draft_transfer_row (
    doc_entry int NOT NULL,
    system_company_id varchar(20) NOT NULL,
    line_num int NOT NULL,
    sede varchar(8) NULL,
    part_id varchar(20) NULL,
    req_qty numeric(19,6) NULL,
    PRIMARY KEY (doc_entry, system_company_id, line_num)
);
GO
