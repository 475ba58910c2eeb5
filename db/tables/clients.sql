CREATE TABLE clients (
  ClientId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  clientname VARCHAR(200) NOT NULL,
  clientaddress VARCHAR(255) NOT NULL DEFAULT '',
  clientcity VARCHAR(100) NOT NULL DEFAULT '',
  clientpostcode VARCHAR(50) NULL,
  clientemail VARCHAR(150) NULL,
  clientphone VARCHAR(100) NOT NULL DEFAULT '',
  clientfax VARCHAR(100) NULL,
  clientcountry VARCHAR(100) NOT NULL DEFAULT '',
  clientnumber VARCHAR(50) NOT NULL DEFAULT '',
  TIN VARCHAR(50) NOT NULL DEFAULT '',
  ClientType VARCHAR(50) NOT NULL DEFAULT '',
  UserID INT NOT NULL DEFAULT 0,
  -- On the Tax Free Clients list (UINonInvoiceClients: Add to List / Delete from List).
  NotInInvoice TINYINT(1) NOT NULL DEFAULT 0
);
