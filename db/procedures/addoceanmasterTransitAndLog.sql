DELIMITER //
CREATE PROCEDURE addoceanmasterTransitAndLog(IN peta DATETIME, IN pvoyage VARCHAR(50), IN pnoofunits INT, IN pbilloflading VARCHAR(100), IN pbookingnumber VARCHAR(100), IN psailingdate DATETIME,
  IN pportofloadingid INT, IN pportofdischargeid INT, IN pshippinglineid INT, IN pdestshipsagentid INT, IN pgrossweight DECIMAL(14,3), IN pvolume DECIMAL(14,3),
  IN pforwardingagentid INT, IN pdestinationagentid INT, IN pstamp DATETIME, IN pstatus VARCHAR(50), IN ploadingterminalid INT, IN pvesselid INT, IN pcontainernumber VARCHAR(100),
  IN pdirection VARCHAR(20), IN puserid INT, IN psealnumber VARCHAR(100), IN pcontainertypeid INT, IN pcepsRotation VARCHAR(100), IN ptransitport INT, IN pdischargeterminal INT,
  IN protationDate DATETIME, IN ptransit TINYINT(1), IN pJobType VARCHAR(50), IN pBoxFileNo VARCHAR(50), IN pDeclarationNumber VARCHAR(100), IN pContainerMix VARCHAR(50),
  IN pAirFreight TINYINT(1), IN pCARLCL INT, IN pDeptID INT, IN p20FT INT, IN p40FT INT, IN pJobAttribute VARCHAR(100), IN pEstimateBL TINYINT(1), IN pFreeDays INT)
BEGIN
  -- A full import/export bill of lading (FullLoad, Add Export AWB/BL): the master, its job number made from its id, its container
  -- among the shipment's containers, and a NEW BL line in the master's tracking log.
  DECLARE vid INT;
  INSERT INTO oceanmasters (ETA, Voyage, NoOfUnits, BillOfLading, BookingNumber, SailingDate, PortOfLoadingId, PortOfDischargeId, ShippingLineId, DestShipsAgId, GrossWeight, Volume,
    ForwardingAgentId, DestinationAgentId, masterStamp, Status, LoadingTerminalId, VesselId, ContainerNumber, Direction, UserId, SealNumber, ContainerTypeID, CEPSRotation,
    TransitPortId, DischargeTerminalId, RotationDate, Transit, JobType, BoxFileNo, DeclarationNumber, ContainerMix, AirFreight, CarLCL, DeptID, T20FT, F40FT, JobAttribute,
    EstimateBL, FreeDays)
  VALUES (IFNULL(DATE(peta), CURDATE()), IFNULL(pvoyage, ''), IFNULL(pnoofunits, 0), pbilloflading, IFNULL(pbookingnumber, ''), psailingdate, IFNULL(pportofloadingid, 0),
    IFNULL(pportofdischargeid, 0), IFNULL(pshippinglineid, 0), IFNULL(pdestshipsagentid, 0), IFNULL(pgrossweight, 0), IFNULL(pvolume, 0), IFNULL(pforwardingagentid, 0),
    IFNULL(pdestinationagentid, 0), IF(pstamp > '2001-01-01', pstamp, NOW()), IFNULL(pstatus, 'Expected'), IFNULL(ploadingterminalid, 0), IFNULL(pvesselid, 0),
    IFNULL(pcontainernumber, ''), IFNULL(pdirection, 'Import'), puserid, IFNULL(psealnumber, ''), IFNULL(pcontainertypeid, 0), IFNULL(pcepsRotation, ''), IFNULL(ptransitport, 0),
    IFNULL(pdischargeterminal, 0), protationDate, IFNULL(ptransit, 0), IFNULL(pJobType, ''), IFNULL(pBoxFileNo, ''), IFNULL(pDeclarationNumber, ''), IFNULL(pContainerMix, ''),
    IFNULL(pAirFreight, 0), IFNULL(pCARLCL, 0), IFNULL(pDeptID, 0), IFNULL(p20FT, 0), IFNULL(p40FT, 0), IFNULL(pJobAttribute, ''), IFNULL(pEstimateBL, 0), IFNULL(pFreeDays, 0));
  SET vid = LAST_INSERT_ID();
  UPDATE oceanmasters SET JobNumber = CONCAT('J', LPAD(vid, 6, '0')) WHERE oceanmasterid = vid;
  IF IFNULL(pcontainernumber, '') <> '' THEN
    INSERT INTO shipmentcontainers (oceanmasterid, containerNumber, grossWeight, volume, sealNumber, containertype)
    SELECT vid, pcontainernumber, IFNULL(pgrossweight, 0), IFNULL(pvolume, 0), IFNULL(psealnumber, ''), IFNULL(ct.containertypename, '')
    FROM (SELECT 1) x LEFT JOIN containertypes ct ON ct.containertypeid = pcontainertypeid;
  END IF;
  INSERT INTO oceanmastertracking (oceanmasterid, eventname, eventstatus, details, userid) VALUES (vid, 'NEW BL', IFNULL(pstatus, 'Expected'), pbilloflading, puserid);
  SELECT oceanmasterid, ETA, Voyage, BillOfLading, JobNumber FROM oceanmasters WHERE oceanmasterid = vid;
END //
DELIMITER ;
