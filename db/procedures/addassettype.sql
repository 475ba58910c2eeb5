DELIMITER //
-- An asset type with its yearly depreciation rate (a fraction: 0.2 for 20 %).
CREATE PROCEDURE addassettype(IN passettypename VARCHAR(150), IN pDeprPercent DECIMAL(8,4))
BEGIN
  INSERT INTO fixedassettypes (assettypename, DepreciationRate) VALUES (passettypename, IFNULL(pDeprPercent, 0));
END //
DELIMITER ;
