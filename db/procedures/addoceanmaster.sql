DELIMITER //
CREATE PROCEDURE addoceanmaster(IN peta DATETIME, IN pvoyage VARCHAR(50), IN pnoofunits INT, IN pbilloflading VARCHAR(100), IN pbookingnumber VARCHAR(100), IN psailingdate DATETIME,
  IN pportofloadingid INT, IN pportofdischargeid INT, IN pshippinglineid INT, IN pdestshipsagentid INT, IN pgrossweight DECIMAL(14,3), IN pvolume DECIMAL(14,3),
  IN pforwardingagentid INT, IN pdestinationagentid INT, IN pstamp DATETIME, IN pstatus VARCHAR(50), IN ploadingterminalid INT, IN pvesselid INT, IN pcontainernumber VARCHAR(100),
  IN pdirection VARCHAR(20), IN puserid INT, IN psealnumber VARCHAR(100), IN pcontainertypeid INT, IN pcepsRotation VARCHAR(100), IN ptransitport INT, IN pdischargeterminal INT,
  IN protationDate DATETIME, IN pJobType VARCHAR(50), IN pBoxFileNo VARCHAR(50), IN pDeclarationNo VARCHAR(100), IN pContainerMix VARCHAR(50), IN pAirFreight TINYINT(1),
  IN pFCL TINYINT(1), IN pLCL TINYINT(1), IN pCARLCL INT, IN p20FT INT, IN p40FT INT, IN pDeptID INT, IN pEstimateBL TINYINT(1))
BEGIN
  -- A full master bill of lading; its job number is made from its id, as on the quick entry.
  DECLARE vid INT;
  INSERT INTO oceanmasters (ETA, Voyage, NoOfUnits, BillOfLading, BookingNumber, SailingDate, PortOfLoadingId, PortOfDischargeId, ShippingLineId, DestShipsAgId, GrossWeight, Volume,
    ForwardingAgentId, DestinationAgentId, masterStamp, Status, LoadingTerminalId, VesselId, ContainerNumber, Direction, UserId, SealNumber, ContainerTypeID, CEPSRotation,
    TransitPortId, DischargeTerminalId, RotationDate, JobType, BoxFileNo, DeclarationNumber, ContainerMix, AirFreight, FCL, LCL, CarLCL, T20FT, F40FT, DeptID, EstimateBL)
  VALUES (IFNULL(DATE(peta), CURDATE()), IFNULL(pvoyage, ''), IFNULL(pnoofunits, 0), pbilloflading, IFNULL(pbookingnumber, ''), psailingdate, IFNULL(pportofloadingid, 0),
    IFNULL(pportofdischargeid, 0), IFNULL(pshippinglineid, 0), IFNULL(pdestshipsagentid, 0), IFNULL(pgrossweight, 0), IFNULL(pvolume, 0), IFNULL(pforwardingagentid, 0),
    IFNULL(pdestinationagentid, 0), IF(pstamp > '2001-01-01', pstamp, NOW()), IFNULL(pstatus, 'Expected'), IFNULL(ploadingterminalid, 0), IFNULL(pvesselid, 0),
    IFNULL(pcontainernumber, ''), IFNULL(pdirection, 'Import'), puserid, IFNULL(psealnumber, ''), IFNULL(pcontainertypeid, 0), IFNULL(pcepsRotation, ''), IFNULL(ptransitport, 0),
    IFNULL(pdischargeterminal, 0), protationDate, IFNULL(pJobType, ''), IFNULL(pBoxFileNo, ''), IFNULL(pDeclarationNo, ''), IFNULL(pContainerMix, ''), IFNULL(pAirFreight, 0),
    IFNULL(pFCL, 0), IFNULL(pLCL, 0), IFNULL(pCARLCL, 0), IFNULL(p20FT, 0), IFNULL(p40FT, 0), IFNULL(pDeptID, 0), IFNULL(pEstimateBL, 0));
  SET vid = LAST_INSERT_ID();
  UPDATE oceanmasters SET JobNumber = CONCAT('J', LPAD(vid, 6, '0')) WHERE oceanmasterid = vid;
  INSERT INTO oceanmastertracking (oceanmasterid, eventname, eventstatus, details, userid) VALUES (vid, 'NEW BL', IFNULL(pstatus, 'Expected'), pbilloflading, puserid);
  SELECT oceanmasterid, ETA, Voyage, BillOfLading, JobNumber FROM oceanmasters WHERE oceanmasterid = vid;
END //
DELIMITER ;
