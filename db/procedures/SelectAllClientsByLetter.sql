DELIMITER //
-- Clients whose name starts with the letter; ShipTo tells whether a house BL is consigned to them.
CREATE PROCEDURE SelectAllClientsByLetter(IN pLetter CHAR(1))
BEGIN
  SELECT c.ClientId, c.clientname, c.clientaddress, IFNULL(c.clientemail, '') clientemail, c.clientnumber, c.TIN,
    IF(EXISTS (SELECT 1 FROM norrarix n WHERE n.ConsignedToId = c.ClientId), 1, 0) ShipTo
  FROM clients c
  WHERE c.clientname LIKE CONCAT(pLetter, '%')
  ORDER BY c.clientname;
END //
DELIMITER ;
