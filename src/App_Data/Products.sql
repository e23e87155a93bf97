CREATE TABLE Products (ProductID INTEGER PRIMARY KEY, ProductName TEXT);
INSERT INTO Products VALUES (1, 'Tea'), (2, 'Coffee'), (3, 'Sugar'), (4, 'Salt'), (5, 'Pepper');
