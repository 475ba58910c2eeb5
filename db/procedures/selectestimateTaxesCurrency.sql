DELIMITER //
CREATE PROCEDURE selectestimateTaxesCurrency(IN pestimateID INT)
BEGIN
  SELECT IFNULL(t.taxname, '') TaxName, et.taxAmount, IFNULL(tt.TaxTableName, '') taxTableName
  FROM estimatetaxes et
    LEFT JOIN taxes t ON t.taxid = et.taxid
    LEFT JOIN taxtables tt ON tt.TaxTableID = et.TaxTableID
  WHERE et.estimateid = pestimateID AND et.Levy = 0;
END //
DELIMITER ;
