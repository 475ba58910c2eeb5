DELIMITER //
CREATE PROCEDURE addhouseshipper(IN phouseid INT, IN pagentid INT)
BEGIN
  -- The shipper (a shipping agent) of a house bill of lading.
  INSERT INTO houseshippers (houseid, agentid) VALUES (phouseid, pagentid);
END //
DELIMITER ;
