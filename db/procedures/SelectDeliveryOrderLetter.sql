DELIMITER //
-- Delivery order (release) letter of a house: the house's delivery note rows (rptDeliveryNote), its packages or the
-- house itself, with the master's container.
CREATE PROCEDURE SelectDeliveryOrderLetter(IN phouseid INT)
BEGIN
  CALL rptDeliveryNote('', phouseid);
END //
DELIMITER ;
