CREATE TABLE Customers (CustomerID INTEGER PRIMARY KEY, CustomerName TEXT, Supplier INTEGER);
CREATE TABLE Products (ProductID INTEGER PRIMARY KEY, ProductName TEXT, SupplierID INTEGER);
INSERT INTO Customers VALUES (1, 'Alfreds', 1), (2, 'Around the Horn', 2), (3, 'Bottom-Dollar', 9), (4, 'Chop-suey', NULL);
INSERT INTO Products VALUES (1, 'Chai', 1), (2, 'Chang', 1), (3, 'Aniseed Syrup', 2), (4, 'Tofu', 3);
