-- Test database for the Database Layout tests: two tables (orders refers to customers) and a view.
CREATE USER IF NOT EXISTS 'codegen'@'127.0.0.1' IDENTIFIED BY 'codegen';
CREATE USER IF NOT EXISTS 'codegen'@'localhost' IDENTIFIED BY 'codegen';
DROP DATABASE IF EXISTS codegen_test;
CREATE DATABASE codegen_test;
GRANT ALL ON codegen_test.* TO 'codegen'@'127.0.0.1';
GRANT ALL ON codegen_test.* TO 'codegen'@'localhost';
USE codegen_test;
CREATE TABLE customers (id INT PRIMARY KEY AUTO_INCREMENT, name VARCHAR(50) NOT NULL, balance DECIMAL(10,2), since DATE);
CREATE TABLE orders (id INT PRIMARY KEY, customer_id INT, note TEXT,
  CONSTRAINT fk_orders_customer FOREIGN KEY (customer_id) REFERENCES customers(id));
CREATE VIEW customer_names AS SELECT id, name FROM customers;
-- The re-populate test makes its own table here.
DROP DATABASE IF EXISTS codegen_repop;
CREATE DATABASE codegen_repop;
GRANT ALL ON codegen_repop.* TO 'codegen'@'127.0.0.1';
GRANT ALL ON codegen_repop.* TO 'codegen'@'localhost';
