DELIMITER //
CREATE PROCEDURE selectestimateLeviesCurrency(IN pEstimateID INT)
BEGIN
  SELECT IFNULL(t.taxname, '') taxName, et.taxAmount, IFNULL(tt.TaxTableName, '') taxTableName
  FROM estimatetaxes et
    LEFT JOIN taxes t ON t.taxid = et.taxid
    LEFT JOIN taxtables tt ON tt.TaxTableID = et.TaxTableID
  WHERE et.estimateid = pEstimateID AND et.Levy = 1;
END //
DELIMITER ;
