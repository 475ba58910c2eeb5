DELIMITER //
-- Logs a print of a house's document (delivery note or order, house BL, invoice, waybill, deposit receipt) in the
-- house's tracking history (norrarixtracking), with the collector's name and ID where the form takes them.
CREATE PROCEDURE rptDeliveryNotePrinted(IN phouseid INT, IN puserid INT, IN pName VARCHAR(150), IN pIDType VARCHAR(50), IN pIDNumber VARCHAR(50), IN pEventName VARCHAR(150))
BEGIN
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (IFNULL(phouseid, 0), IFNULL(pEventName, ''), 'PRINTED',
    TRIM(CONCAT_WS(' ', NULLIF(TRIM(pName), ''), NULLIF(TRIM(pIDType), ''), NULLIF(TRIM(pIDNumber), ''))), IFNULL(puserid, 0));
END //
DELIMITER ;
