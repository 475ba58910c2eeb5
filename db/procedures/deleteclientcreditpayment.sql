DELIMITER //
-- Takes a client deposit back: off the list, off the house's credit and out of the books (rule in postTransaction).
CREATE PROCEDURE deleteclientcreditpayment(IN pamountpaid DECIMAL(16,2), IN ppaymentmode VARCHAR(50), IN pclientid INT, IN puserid INT, IN pPaymentID INT,
  IN pBanktransID INT, IN phouseid INT)
BEGIN
  DECLARE vclient, vhouse INT DEFAULT 0;
  DECLARE vamount DECIMAL(16,2) DEFAULT 0;
  SELECT clientid, norrarixid, creditamount INTO vclient, vhouse, vamount FROM clientcreditpayments WHERE creditpaymentid = pPaymentID;
  UPDATE clientcredits SET credit = credit - vamount WHERE clientid = vclient AND houseid = vhouse;
  DELETE FROM clientcredits WHERE clientid = vclient AND houseid = vhouse AND credit = 0;
  DELETE FROM clientcreditpayments WHERE creditpaymentid = pPaymentID;
  CALL unpostTransactions(CONCAT('CDEP-', pPaymentID));
END //
DELIMITER ;
