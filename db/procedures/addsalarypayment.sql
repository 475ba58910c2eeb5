DELIMITER $$
CREATE PROCEDURE addsalarypayment(IN pemployeeid INT, IN psalaryamountpaid DECIMAL(16,2), IN psalarydate DATE, IN pdatepaid DATE, IN pchequeNo VARCHAR(50), IN puserid INT, IN psalaryamountdue DECIMAL(16,2), IN pbankid INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  DECLARE vID INT;
  INSERT INTO payrollsalarypayments (employeeid, salarydate, salaryamountdue, salaryamountpaid, salarybalance, datepaid, chequenumber, paymentmode, userid, bankid, CrAccountID, CrAccountItemID, CrAccountType, AccountName)
  VALUES (pemployeeid, psalarydate, IFNULL(psalaryamountdue, 0), IFNULL(psalaryamountpaid, 0), IFNULL(psalaryamountdue, 0) - IFNULL(psalaryamountpaid, 0), pdatepaid, IFNULL(pchequeNo, ''),
    IF(IFNULL(pchequeNo, '') = '', 'CASH', 'CHEQUE'), IFNULL(puserid, 0), IFNULL(pbankid, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''), IFNULL(pAccountName, ''));
  SET vID = LAST_INSERT_ID();
  UPDATE payrollpayments SET totalpaid = totalpaid + IFNULL(psalaryamountpaid, 0)
    WHERE employeeid = pemployeeid AND YEAR(salarydate) = YEAR(psalarydate) AND MONTH(salarydate) = MONTH(psalarydate);
  SELECT sp.employeepayid, sp.employeeid, e.employeename, sp.salaryamountpaid, sp.salarybalance, sp.datepaid, sp.chequenumber, sp.paymentmode,
    IFNULL((SELECT SUM(pp.loans) FROM payrollpayments pp WHERE pp.employeeid = sp.employeeid AND YEAR(pp.salarydate) = YEAR(sp.salarydate) AND MONTH(pp.salarydate) = MONTH(sp.salarydate)), 0) loans,
    sp.userid, sp.salaryamountdue
  FROM payrollsalarypayments sp INNER JOIN employees e ON e.employeeid = sp.employeeid
  WHERE sp.employeepayid = vID;
END$$
DELIMITER ;
