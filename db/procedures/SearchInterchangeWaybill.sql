DELIMITER //
-- The interchange waybills whose interchange, waybill, house BL, client, driver or truck holds pSearch.
CREATE PROCEDURE SearchInterchangeWaybill(IN pSearch VARCHAR(100))
BEGIN
  SELECT iw.InterChangeWaybillId, iw.interchange, iw.waybill, iw.norrarixID, IFNULL(c.clientname, '') Clientname,
    IFNULL(n.HouseBillOfLading, '') Housebilloflading, iw.interchangeDate, iw.DriverName, iw.Destination, iw.Containers, iw.T20FT, iw.F40FT,
    iw.TruckNumber, IFNULL(iw.ContainerDropDate, iw.interchangeDate) ContainerDropDate
  FROM interchangewaybills iw
    LEFT JOIN norrarix n ON n.norrarixid = iw.norrarixID
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE iw.interchange LIKE CONCAT('%', pSearch, '%') OR iw.waybill LIKE CONCAT('%', pSearch, '%')
    OR n.HouseBillOfLading LIKE CONCAT('%', pSearch, '%') OR c.clientname LIKE CONCAT('%', pSearch, '%')
    OR iw.DriverName LIKE CONCAT('%', pSearch, '%') OR iw.TruckNumber LIKE CONCAT('%', pSearch, '%')
  ORDER BY iw.interchangeDate DESC, iw.InterChangeWaybillId DESC;
END //
DELIMITER ;
