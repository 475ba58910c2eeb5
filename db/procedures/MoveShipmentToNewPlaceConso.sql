DELIMITER //
-- Track Conso Shipment, groupage page > To Unstuffing/Shipping line: the house moves to that tracking stage as the
-- monitoring menus move one (MoveShipmentToNewPlace: stage code "do" lists it at SHIPPING LINE), the move kept in its tracking.
CREATE PROCEDURE MoveShipmentToNewPlaceConso(IN pHouseID INT, IN pNew VARCHAR(20))
BEGIN
  CALL MoveShipmentToNewPlace(pHouseID, pNew, 'GROUPAGE', 0, '2001-01-01');
END //
DELIMITER ;
