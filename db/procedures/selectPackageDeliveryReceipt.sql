DELIMITER //
CREATE PROCEDURE selectPackageDeliveryReceipt()
BEGIN
  -- The receipt number of the next delivery of packages: one above the highest receipt the delivery notes hold.
  SELECT CAST(IFNULL(MAX(CAST(receipt AS UNSIGNED)), 0) + 1 AS CHAR) ReleaseNo FROM deliverynotes;
END //
DELIMITER ;
