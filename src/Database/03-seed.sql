-- Rows the program needs before it can work on an empty school.
INSERT INTO Master_Company (ID, Name, Address1, Address2, City, District, Phone, Headmaster, RevenueDistrict, EducationDistrict)
  VALUES (1, 'SCHOOL', '', '', '', '', '', '', '', '');
INSERT INTO Master_User (Username, Password, UserType) VALUES ('ADMIN', 'admin', 'ADMIN');
INSERT INTO General_Settings (Description, Value1) VALUES ('FINANCIALYEAR', '2026-2027');
INSERT INTO General_Settings (Description, Value1) VALUES ('SERIALNO_RECEIPT_BILL', '0');
INSERT INTO General_Settings (Description, Value1) VALUES ('DATEFIXED', '0');
INSERT INTO General_Settings (Description, Value1) VALUES ('MANUALDATE', '0');
INSERT INTO General_Settings (Description, Value1) VALUES ('Stop_TC_Show', '0');
INSERT INTO General_Settings (Description, Value1) VALUES ('SET_FINANCIAL_YEAR_IN_FEES', '0');
INSERT INTO GridAdjustment (GridName, Field, Width, LabelName, Visiblity, Display_At, Readonlyfield) VALUES
  ('FEESRECEIPT', 'Particular', 200, 'Particular', 'True', 0, 1),
  ('FEESRECEIPT', 'Description', 160, 'Description', 'True', 1, 1),
  ('FEESRECEIPT', 'Amount', 90, 'Amount', 'True', 2, 1),
  ('FEESRECEIPT', 'Paid', 90, 'Paid', 'True', 3, 1),
  ('FEESRECEIPT', 'Balance', 90, 'Balance', 'True', 4, 1),
  ('FEESRECEIPT', 'Receipt', 110, 'Receipt', 'True', 5, 0),
  ('FEESRECEIPT', 'Currentbalance', 90, 'Balance', 'True', 6, 1),
  ('FEESRECEIPT', 'Chkselect', 60, 'Chkselect', 'True', 7, 0);
INSERT INTO Master_Account (Name, AccountType, IsGroup, Parent, Root) VALUES ('CASH IN HAND', 1, 0, 'CASH', 'CASH');
INSERT INTO Master_Account (Name, AccountType, IsGroup, Parent, Root) VALUES ('BANK', 5, 0, 'BANK', 'BANK');
INSERT INTO Master_Class (Name, ControllerName, Remarks) VALUES ('TC', '', '');
GO
