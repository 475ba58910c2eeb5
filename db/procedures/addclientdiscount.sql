DELIMITER //
-- A discount on an invoice: listed (clientdiscounts), it lowers what the invoice has due (clientinvoices.discountamount)
-- and reaches the books (rule in postTransaction) as 'DISC-<id>': the discount item picked is debited and the receivable
-- credited, the one picked on the screen or else the one the invoice raised.
CREATE PROCEDURE addclientdiscount(IN pdiscountdatepaid DATETIME, IN pdiscountamount DECIMAL(16,2), IN pclientid INT, IN puserid INT, IN pCurrencyId INT,
  IN pinvoiceid INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200), IN pCrAccountID INT,
  IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pCrAccountName VARCHAR(200))
BEGIN
  DECLARE vid, vArAcc, vArItem INT DEFAULT 0;
  DECLARE vDesc VARCHAR(300) DEFAULT '';
  SELECT DrAccountID, DrAccountItemID, CONCAT(invoicenumber, ' ', IFNULL((SELECT clientname FROM clients WHERE ClientId = clientinvoices.clientid), ''))
    INTO vArAcc, vArItem, vDesc FROM clientinvoices WHERE clientinvoiceid = pinvoiceid;
  IF IFNULL(pCrAccountItemID, 0) > 0 OR IFNULL(pCrAccountID, 0) > 0 THEN
    SET vArAcc = pCrAccountID, vArItem = pCrAccountItemID;
  END IF;
  INSERT INTO clientdiscounts (invoiceid, clientid, discountamount, discountdatepaid, discountaccount, CurrencyId, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID, userid)
  VALUES (pinvoiceid, pclientid, pdiscountamount, pdiscountdatepaid, IFNULL(pDrAccountName, ''), IFNULL(pCurrencyId, 0), IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0),
    vArAcc, vArItem, puserid);
  SET vid = LAST_INSERT_ID();
  UPDATE clientinvoices SET discountamount = discountamount + pdiscountamount WHERE clientinvoiceid = pinvoiceid;
  CALL postTransaction(CONCAT('DISC-', vid), pdiscountamount, pdiscountdatepaid, CONCAT('DISCOUNT ', vDesc), pDrAccountID, pDrAccountItemID, 0, vArAcc, vArItem, 0,
    pCurrencyId, puserid, '');
END //
DELIMITER ;
