-- Basedata: the bridge's local database, as a schema and data script. The README's start makes
-- BaseData/Basedata.mdb from it with sqlite3.
CREATE TABLE C_Config (ConfigID TEXT PRIMARY KEY, ConfigValue TEXT);
INSERT INTO C_Config VALUES ('SchemaNumber', '312');
INSERT INTO C_Config VALUES ('IsAutoPost', '0');

CREATE TABLE ModifierGroupItem (ItemID TEXT, ModifierGroupID TEXT, DisplayName1 TEXT, DisplayName2 TEXT);
INSERT INTO ModifierGroupItem VALUES ('0MOD1-11', '1', 'Ranch', 'Ranch');
INSERT INTO ModifierGroupItem VALUES ('0MOD1-12', '1', 'Vinaigrette', 'Vinaigrette');
INSERT INTO ModifierGroupItem VALUES ('0MOD1-13', '1', 'Blue Cheese', 'Blue Cheese');
INSERT INTO ModifierGroupItem VALUES ('0MOD2-21', '2', 'Rare', 'Rare');
INSERT INTO ModifierGroupItem VALUES ('0MOD2-22', '2', 'Medium', 'Medium');
INSERT INTO ModifierGroupItem VALUES ('0MOD2-23', '2', 'Well Done', 'Well Done');
INSERT INTO ModifierGroupItem VALUES ('1MOD3-31', '3', 'Bacon', 'Bacon');
INSERT INTO ModifierGroupItem VALUES ('1MOD3-32', '3', 'Cheese', 'Cheese');
INSERT INTO ModifierGroupItem VALUES ('1MOD3-33', '3', 'Avocado', 'Avocado');
INSERT INTO ModifierGroupItem VALUES ('0MOD4-41', '4', 'Fries', 'Fries');
INSERT INTO ModifierGroupItem VALUES ('0MOD4-42', '4', 'Side Salad', 'Side Salad');
INSERT INTO ModifierGroupItem VALUES ('cMOD1-1', 'c1', 'Appetizer', 'Appetizer');
INSERT INTO ModifierGroupItem VALUES ('cMOD1-2', 'c1', 'Main', 'Main');
INSERT INTO ModifierGroupItem VALUES ('cMOD1-3', 'c1', 'Dessert', 'Dessert');

CREATE TABLE PayDef (PayDefID TEXT PRIMARY KEY, SequenceNo INTEGER, DisplayName TEXT, PaymentTypeID INTEGER, PaymentSubTypeID INTEGER, PayValue TEXT);
INSERT INTO PayDef VALUES ('1000', 1, 'Cash', 1, 0, '1');
INSERT INTO PayDef VALUES ('1001', 2, 'Visa', 2, 1, '2');
INSERT INTO PayDef VALUES ('1002', 3, 'Gift Card', 3, 0, '3');
INSERT INTO PayDef VALUES ('1003', 4, 'Card', 2, 2, '2');
