-- The database, user and Customers table of TestGridView, for MariaDB.
CREATE DATABASE IF NOT EXISTS testgridview;
CREATE USER IF NOT EXISTS 'testgridview'@'localhost' IDENTIFIED BY 'testgridview';
GRANT ALL ON testgridview.* TO 'testgridview'@'localhost';
CREATE TABLE IF NOT EXISTS testgridview.Customers (
  cust_pk INT AUTO_INCREMENT PRIMARY KEY,
  cust_Company VARCHAR(80),
  cust_Prefix VARCHAR(10),
  cust_FirstName VARCHAR(40),
  cust_MiddleName VARCHAR(40),
  cust_LastName VARCHAR(40),
  cust_Suffix VARCHAR(10),
  cust_Address1 VARCHAR(80),
  cust_Address2 VARCHAR(80),
  cust_City VARCHAR(40),
  cust_State VARCHAR(20),
  cust_Postal VARCHAR(20),
  cust_Country VARCHAR(40),
  cust_Email VARCHAR(80),
  cust_PhoneDay VARCHAR(30),
  cust_PhoneDayType INT,
  cust_PhoneNight VARCHAR(30),
  cust_PhoneNightType INT,
  cust_Created DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  cust_Version INT NOT NULL DEFAULT 1
);
