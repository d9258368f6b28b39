CREATE TABLE Customers (cust_pk serial PRIMARY KEY, cust_LastName varchar(50));
