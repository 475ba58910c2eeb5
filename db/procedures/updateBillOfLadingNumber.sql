DELIMITER //
CREATE PROCEDURE updateBillOfLadingNumber(IN pBL VARCHAR(100), IN pNorrarixID INT)
BEGIN
  -- The bill of lading number of a house's master, corrected in the port tracking screen's New BLs list.
  UPDATE oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid SET m.BillOfLading = pBL WHERE n.norrarixid = pNorrarixID;
END //
DELIMITER ;
