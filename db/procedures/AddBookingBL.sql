DELIMITER //
-- Shipyard / Terminal, Add to BL: the container clicked and the other containers of its booking (pBookingID) are shipped on
-- the export BL whose number is typed (entered under Add Export AWB/BL), so they follow that BL through the Shipping
-- Activities; the log book job takes the BL, and a booking number typed (pBookNo) becomes the BL's when it has none. A BL
-- number that no export BL has is refused with a message.
CREATE PROCEDURE AddBookingBL(IN pBookingID INT, IN pUserID INT, IN pClientID INT, IN pContainerID INT, IN pLogID INT, IN pBL VARCHAR(100), IN pBookNo VARCHAR(100))
BEGIN
  DECLARE vMaster INT DEFAULT NULL;
  DECLARE vMsg VARCHAR(200);
  SELECT oceanmasterid INTO vMaster FROM oceanmasters WHERE BillOfLading = pBL AND Direction = 'Export' ORDER BY oceanmasterid DESC LIMIT 1;
  IF vMaster IS NULL THEN
    SET vMsg = CONCAT('No export BL ', IFNULL(pBL, ''), ' has been entered (Add Export AWB/BL)');
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = vMsg;
  END IF;
  UPDATE shipmentcontainers SET oceanmasterid = vMaster, BookingID = IF(IFNULL(pBookingID, 0) <> 0, pBookingID, BookingID)
  WHERE shipmentcontainerid = pContainerID OR (IFNULL(pBookingID, 0) <> 0 AND (BookingID = pBookingID
    OR shipmentcontainerid IN (SELECT yc.containerid FROM yardcontainers yc WHERE yc.BookID = pBookingID)));
  UPDATE logbook SET OceanmasterID = vMaster WHERE logID = pLogID AND pLogID <> 0;
  UPDATE oceanmasters SET BookingNumber = pBookNo WHERE oceanmasterid = vMaster AND BookingNumber = '' AND IFNULL(pBookNo, '') <> '';
END //
DELIMITER ;
