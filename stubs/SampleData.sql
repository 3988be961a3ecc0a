-- Sample rows for a run of the program here (start.sh loads them after the schema scripts): a salesperson
-- on a route, a customer, the ERP's business partners (with the transfer customer that CheckConnection
-- loads) and one pending credit invoice that a sync sends to the ERP stand-in. Plain T-SQL.
INSERT INTO eSFA.dbo.t_user VALUES ('U1', 7);
INSERT INTO eSFA.dbo.t_customer VALUES ('C001', 4);
INSERT INTO eSFA.dbo.t_account VALUES ('123', '1101-05');
INSERT INTO eSFA.dbo.t_route VALUES ('R1', 'U1');
INSERT INTO eSFA.dbo.T_USER_X_T_SYSTEM_COMPANY VALUES ('U1', '1', 'PREVENTA');
INSERT INTO eSFA.dbo.t_invoice (doc_entry, system_company_id, doc_num, series, object_type, canceled, hand_written, doc_date, doc_due_date, card_code, card_name, nit, comments, slp_code, doc_total, esfa_status)
  VALUES (1, '1', 1, 'A', '2', 'N', 'N', '2024-05-02', '2024-05-02', 'C001', 'Cliente Uno', '1234567', 'venta', 'U1', 112, '0');
INSERT INTO eSFA.dbo.t_invoice_row (doc_entry, system_company_id, line_num, item_code, quantity, price, base_qty, whs_code)
  VALUES (1, '1', 0, 'IT1', 1, 100, 112, 'W1');
INSERT INTO eSFA.dbo.T_FEL VALUES ('A', 1, 'P1', 'FS', 'AUT1', '', 'Zona 1', 'Cliente Uno');
INSERT INTO eSFAInterface.dbo.t_vendedor VALUES ('7', '1101-09');
INSERT INTO eSFAInterface.dbo.t_route_interface VALUES ('R1', '1', 3, 'W9');
INSERT INTO SBO_ERP.dbo.OCRD (CardCode) VALUES ('C001');
INSERT INTO SBO_ERP.dbo.OCRD (CardCode) VALUES ('C-TRASLADOS');
INSERT INTO SBO_ERP.dbo.[@FE_RES] VALUES ('RES-A', 'A', '001', 100);
