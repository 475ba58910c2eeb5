DELIMITER //
-- Document Management: the houses (with their packages) whose house or master BL holds the text typed in the BL box.
CREATE PROCEDURE selectHouseItemsByBLClient(IN pBL VARCHAR(100))
BEGIN
  SELECT v.* FROM vwpackagemonitoring v
  WHERE IFNULL(pBL, '') <> '' AND (v.HouseBillOfLading LIKE CONCAT('%', pBL, '%') OR v.BillOfLading LIKE CONCAT('%', pBL, '%'))
  ORDER BY v.HouseBillOfLading, v.packageid;
END //
DELIMITER ;
