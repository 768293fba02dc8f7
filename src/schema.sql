CREATE DATABASE IF NOT EXISTS WindowsApplication2;
CREATE USER IF NOT EXISTS 'app'@'localhost' IDENTIFIED BY 'app';
GRANT ALL ON WindowsApplication2.* TO 'app'@'localhost';
USE WindowsApplication2;
CREATE OR REPLACE TABLE Customers (
    cust_pk INT AUTO_INCREMENT PRIMARY KEY,
    cust_FirstName VARCHAR(50) NOT NULL,
    cust_LastName VARCHAR(50) NOT NULL,
    cust_City VARCHAR(50) NOT NULL
);
INSERT INTO Customers (cust_FirstName, cust_LastName, cust_City) VALUES
    ('Ada', 'Lovelace', 'London'),
    ('Alan', 'Turing', 'Manchester'),
    ('Grace', 'Hopper', 'New York'),
    ('Edsger', 'Dijkstra', 'Austin');
