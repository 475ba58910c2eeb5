DELIMITER //
-- The house (norrarixid) whose house BL, or failing that whose job reference, is the number typed (BL/AWB Income /
-- Expenditure); no row when none is.
CREATE PROCEDURE selectNorraRixIDNoFreight(IN pNum VARCHAR(100))
BEGIN
  SELECT n.norrarixid FROM norrarix n
  WHERE n.HouseBillOfLading = pNum OR (n.ReferenceNumber = pNum AND pNum <> '')
  ORDER BY n.HouseBillOfLading = pNum, n.norrarixid;
END //
DELIMITER ;
