DELIMITER //
CREATE PROCEDURE addHouseDocumentReceived(IN pDocumentID INT, IN pAssign TINYINT(1), IN pHouseID INT, IN pDate DATETIME)
BEGIN
  -- One document type of a house: ticked (pAssign) it is kept as received on the date given, unticked it is not received.
  DELETE FROM housedocumentreceived WHERE norrarixid = pHouseID AND Housedocumenttypeid = pDocumentID;
  IF IFNULL(pAssign, 0) = 1 THEN
    INSERT INTO housedocumentreceived (Housedocumenttypeid, norrarixid, DateReceived) VALUES (pDocumentID, pHouseID, DATE(pDate));
  END IF;
END //
DELIMITER ;
