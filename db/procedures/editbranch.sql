DELIMITER //
CREATE PROCEDURE editbranch(IN pbranchid INT, IN pname VARCHAR(150), IN pempbankid INT, IN pBranchCode VARCHAR(50))
BEGIN
  UPDATE payrollempbankbranches SET branchname = pname, empbankid = pempbankid, BranchCode = IFNULL(pBranchCode, '') WHERE empbankbranchid = pbranchid;
END //
DELIMITER ;
