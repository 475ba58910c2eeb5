DELIMITER //
CREATE PROCEDURE selectbranch(IN pempbankid INT)
BEGIN
  SELECT br.empbankbranchid, br.branchname, br.empbankid, b.empbankname, br.BranchCode
  FROM payrollempbankbranches br INNER JOIN payrollempbanks b ON b.empbankid = br.empbankid
  WHERE br.empbankid = pempbankid ORDER BY br.branchname;
END //
DELIMITER ;
