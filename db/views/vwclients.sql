-- The clients as the customer search (client.searchclient1) reads them.
CREATE VIEW vwclients AS
  SELECT c.ClientId, c.clientname, c.clientaddress, c.clientcity, c.clientpostcode, c.clientemail, c.clientphone, c.clientfax,
    c.clientcountry, c.clientnumber, c.TIN, c.ClientType, c.UserID
  FROM clients c;
