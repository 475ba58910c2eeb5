DELIMITER //
CREATE PROCEDURE CargoExportSummary(OUT newload DECIMAL(18,0), OUT loaded DECIMAL(18,0), OUT customs DECIMAL(18,0), OUT awaitShipment DECIMAL(18,0),
  OUT shipside DECIMAL(18,0), OUT shipped DECIMAL(18,0))
BEGIN
  -- Counts of the export masters by their status.
  SELECT IFNULL(SUM(Status = 'Expected'), 0), IFNULL(SUM(Status = 'Loaded'), 0), IFNULL(SUM(Status = 'Customs'), 0),
    IFNULL(SUM(Status = 'Awaiting Shipment'), 0), IFNULL(SUM(Status = 'Shipside'), 0), IFNULL(SUM(Status = 'Shipped'), 0)
    INTO newload, loaded, customs, awaitShipment, shipside, shipped
    FROM oceanmasters WHERE Direction = 'Export';
END //
DELIMITER ;
