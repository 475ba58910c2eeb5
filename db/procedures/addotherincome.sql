DELIMITER //
CREATE PROCEDURE addotherincome(IN potherincomeamount DECIMAL(16,2), IN pdatepaid DATE, IN pcontainerNo VARCHAR(50), IN pReferenceNo VARCHAR(50), IN puserid INT, IN pClientName VARCHAR(200), IN pClientID INT, IN pincomeTypeID INT, IN pincomeType VARCHAR(100), IN potherincomedescription VARCHAR(500), IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pInvoice TINYINT(1), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  INSERT INTO otherincome (otherincomedate, otherincomeamount, containerNo, ReferenceNo, userid, clientname, clientid, incomeTypeID, incomeType, otherincomedescription,
    chequeNumber, bankID, Invoice, paymode, DrAccountID, DrAccountItemID)
  VALUES (IFNULL(pdatepaid, CURDATE()), potherincomeamount, IFNULL(pcontainerNo, ''), IFNULL(pReferenceNo, ''), puserid, IFNULL(pClientName, ''), pClientID, pincomeTypeID,
    IFNULL(pincomeType, ''), IFNULL(potherincomedescription, ''), IFNULL(pchequeNumber, ''), pbankID, pInvoice,
    IF(IFNULL(pchequeNumber, '') <> '', 'Cheque', 'Cash'), pDrAccountID, pDrAccountItemID);
END //
DELIMITER ;
