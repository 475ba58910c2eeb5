DELIMITER //
CREATE PROCEDURE selectinterchangewaybill(IN pnorrarixID INT)
BEGIN
  SELECT iw.InterChangeWaybillId, iw.interchange, iw.waybill, iw.norrarixID, IFNULL(c.clientname, '') Clientname,
    IFNULL(n.HouseBillOfLading, '') Housebilloflading, iw.interchangeDate, iw.DriverName, iw.Destination, iw.Containers, iw.T20FT, iw.F40FT,
    iw.TruckNumber, IFNULL(iw.ContainerDropDate, iw.interchangeDate) ContainerDropDate
  FROM interchangewaybills iw
    LEFT JOIN norrarix n ON n.norrarixid = iw.norrarixID
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE iw.norrarixID = pnorrarixID
  ORDER BY iw.InterChangeWaybillId DESC;
END //
DELIMITER ;
