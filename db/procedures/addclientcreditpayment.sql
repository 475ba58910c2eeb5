DELIMITER //
CREATE PROCEDURE addclientcreditpayment(IN pdatepaid DATETIME, IN pamountpaid DECIMAL(16,2), IN puserid INT, IN pchequeNumber VARCHAR(50), IN pBankID INT, IN phouseID INT,
  IN pClientID INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(200), IN pCrAccountID INT,
  IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200), IN pCurrencyId INT)
BEGIN
  INSERT INTO clientcredits (clientid, houseid, NorraRixid, credit) VALUES (pClientID, IFNULL(phouseID, 0), IFNULL(phouseID, 0), pamountpaid);
END //
DELIMITER ;
