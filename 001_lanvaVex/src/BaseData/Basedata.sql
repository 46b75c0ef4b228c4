-- Basedata: the bridge's local database, as a schema and data script. The README's start makes
-- BaseData/Basedata.mdb from it with sqlite3.
CREATE TABLE C_Config (ConfigID TEXT PRIMARY KEY, ConfigValue TEXT);
INSERT INTO C_Config VALUES ('SchemaNumber', '312');
INSERT INTO C_Config VALUES ('IsAutoPost', '0');

CREATE TABLE ModifierGroupItem (ItemID TEXT, ModifierGroupID TEXT, DisplayName1 TEXT, DisplayName2 TEXT);

CREATE TABLE PayDef (PayDefID TEXT PRIMARY KEY, SequenceNo INTEGER, DisplayName TEXT, PaymentTypeID INTEGER, PaymentSubTypeID INTEGER, PayValue TEXT);
INSERT INTO PayDef VALUES ('1000', 1, 'Cash', 1, 0, '1');
INSERT INTO PayDef VALUES ('1001', 2, 'Visa', 2, 1, '2');
INSERT INTO PayDef VALUES ('1002', 3, 'Gift Card', 3, 0, '3');
