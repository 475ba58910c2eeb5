DELIMITER //
-- Saves a delivery waybill (numbered WB and its id) and returns it. The driver name and licence are kept on the
-- waybill as typed, so pEditDriver and pEditLicense need no further step.
CREATE PROCEDURE addwaybill(IN pwbldate DATETIME, IN pdrvname VARCHAR(150), IN pdrvlicense VARCHAR(100), IN pmasterid INT, IN pvehreg VARCHAR(50),
  IN puserid INT, IN pclientid INT, IN premarks VARCHAR(500), IN pnorrarixid INT, IN ploadedby INT, IN pOriginId INT, IN pDestinationID INT,
  IN pOrigin VARCHAR(150), IN pDestination VARCHAR(150), IN pEditDriver TINYINT, IN pEditLicense TINYINT)
BEGIN
  INSERT INTO waybills (waybilldate, drivername, driverlicense, oceanmasterid, vehiclereg, userid, clientid, remarks, norrarixid, loadedbyid,
    originid, destinationid, origin, destination)
  VALUES (pwbldate, pdrvname, pdrvlicense, pmasterid, pvehreg, puserid, pclientid, premarks, pnorrarixid, ploadedby,
    pOriginId, pDestinationID, pOrigin, pDestination);
  UPDATE waybills SET waybillnumber = CONCAT('WB', LPAD(waybillid, 6, '0')) WHERE waybillid = LAST_INSERT_ID();
  SELECT w.waybillid, w.waybillnumber, IFNULL(w.waybilldate, w.stamp) waybilldate, w.oceanmasterid, IFNULL(om.BillOfLading, '') billoflading,
    IFNULL(om.NoOfUnits, 0) NoOfUnits, IFNULL(om.SailingDate, '2001-01-01') sailingdate, IFNULL(om.ContainerNumber, '') Containernumber,
    IFNULL(ct.containertypename, '') containertypename, IFNULL(ct.containertypecode, '') ContainerType, IFNULL(om.CEPSRotation, '') Cepsrotation,
    w.clientid, IFNULL(c.clientname, '') clientname, w.vehiclereg, w.drivername, w.driverlicense, w.userid, IFNULL(u.fullname, '') fullname,
    w.remarks, w.norrarixid, w.norrarixid norrarixID, IFNULL(n.HouseBillOfLading, '') housebilloflading, w.loadedbyid employeeid,
    IFNULL(e.employeename, '') employeename, w.origin Origin, w.destination Destination,
    IFNULL((SELECT MIN(p.description) FROM packages p WHERE p.norrarixid = w.norrarixid), '') Description,
    IFNULL((SELECT SUM(p.NoOfPkgs) FROM packages p WHERE p.norrarixid = w.norrarixid), 0) NoOfPkgs,
    IFNULL((SELECT MIN(p.packagetype) FROM packages p WHERE p.norrarixid = w.norrarixid), '') packagetype
  FROM waybills w
    LEFT JOIN oceanmasters om ON om.oceanmasterid = w.oceanmasterid
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
    LEFT JOIN norrarix n ON n.norrarixid = w.norrarixid
    LEFT JOIN clients c ON c.ClientId = w.clientid
    LEFT JOIN users u ON u.userid = w.userid
    LEFT JOIN employees e ON e.employeeid = w.loadedbyid
  WHERE w.waybillid = LAST_INSERT_ID();
END //
DELIMITER ;
