DELIMITER //
CREATE PROCEDURE editassettype(IN passettypeid INT, IN passettypename VARCHAR(150), IN pDeprPercent DECIMAL(8,4))
BEGIN
  UPDATE fixedassettypes SET assettypename = passettypename, DepreciationRate = IFNULL(pDeprPercent, 0) WHERE assettypeid = passettypeid;
END //
DELIMITER ;
