DELIMITER //
CREATE PROCEDURE addbranch(IN pname VARCHAR(150), IN pempbankid INT, IN pBranchCode VARCHAR(50))
BEGIN
  INSERT INTO payrollempbankbranches (branchname, empbankid, BranchCode) VALUES (pname, pempbankid, IFNULL(pBranchCode, ''));
END //
DELIMITER ;
