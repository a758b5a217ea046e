-- Schema and seed data of the shop's database, "Login shoe.accdb" in the forms' connection string.
-- The OleDb stand-in in stubs/ makes the database from this script when the file doesn't exist yet.
-- Passwords are kept as the SHA-256 lowercase hex that ManagersForm.HashPassword writes.
CREATE TABLE UsersTable (ID INTEGER PRIMARY KEY AUTOINCREMENT, Username TEXT, [Password] TEXT);
CREATE TABLE managerstable (ID INTEGER PRIMARY KEY AUTOINCREMENT, Username TEXT, [Password] TEXT);
CREATE TABLE Shoetable (ID INTEGER PRIMARY KEY AUTOINCREMENT, [Name] TEXT, [Type] TEXT, Brand TEXT, Color TEXT, Price SMALLINT, [Size] SMALLINT);
CREATE TABLE carttable (ID INTEGER PRIMARY KEY AUTOINCREMENT, [Name] TEXT, [Type] TEXT, Brand TEXT, Color TEXT, Price SMALLINT, [Size] SMALLINT, Username TEXT);
CREATE TABLE OrderTable (ID INTEGER PRIMARY KEY AUTOINCREMENT, Username TEXT, ItemName TEXT, [Type] TEXT, Brand TEXT, Color TEXT, Price SMALLINT, [Size] SMALLINT);

-- admin / admin123
INSERT INTO managerstable (Username, [Password]) VALUES ('admin', '240be518fabd2724ddb6f04eeb1da5967448d7e831c08c8fa822809f74c720a9');
-- john / john123
INSERT INTO UsersTable (Username, [Password]) VALUES ('john', 'b4b597c714a8f49103da4dab0266af0ee0ae4f8575250a84855c3d76941cd422');

INSERT INTO Shoetable ([Name], [Type], Brand, Color, Price, [Size]) VALUES ('Air Runner', 'Running', 'Nike', 'Red', 120, 42);
INSERT INTO Shoetable ([Name], [Type], Brand, Color, Price, [Size]) VALUES ('Court Classic', 'Casual', 'Adidas', 'White', 80, 41);
INSERT INTO Shoetable ([Name], [Type], Brand, Color, Price, [Size]) VALUES ('High Top', 'Sneaker', 'Converse', 'Black', 55, 43);
INSERT INTO Shoetable ([Name], [Type], Brand, Color, Price, [Size]) VALUES ('Trail Boot', 'Hiking', 'Merrell', 'Brown', 140, 44);
