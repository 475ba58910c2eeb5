DELIMITER //
CREATE PROCEDURE checkMasterExpenseEntry(IN pChargeID INT, IN pMasterID INT)
BEGIN
  SELECT COUNT(*) mExpenses
  FROM masterexpensesdetails d INNER JOIN masterexpenses m ON m.masterexpenseid = d.masterinvoiceid
  WHERE d.masterchargeid = pChargeID AND m.masterid = pMasterID;
END //
DELIMITER ;
