DELIMITER //
CREATE PROCEDURE selectDocumentByHouseID(IN pClientHouseDocumentID INT, IN pHouseID INT)
BEGIN
  -- The house's received record of one document type (none when not received).
  SELECT DocumentReceivedID, DateReceived FROM housedocumentreceived
  WHERE norrarixid = pHouseID AND Housedocumenttypeid = pClientHouseDocumentID;
END //
DELIMITER ;
