DELIMITER //
-- The date a house's documents were received, as picked on Track Conso Shipment (conso lead page) and Track Port
-- Activities: the house's entry date (norrarix.stamp), which the lists and reports read as its DateDocReceived.
CREATE PROCEDURE updateDateDocsReceived(IN pDateDocReceived DATETIME, IN pnorrarixid INT)
BEGIN
  UPDATE norrarix SET stamp = pDateDocReceived WHERE norrarixid = pnorrarixid AND pDateDocReceived IS NOT NULL;
END //
DELIMITER ;
