DELIMITER //
CREATE PROCEDURE editoceanmasterTransit(IN poceanmasterid INT, IN peta DATETIME, IN pnoofunits INT, IN pbilloflading VARCHAR(100), IN pbookingnumber VARCHAR(100), IN psailingdate DATETIME,
  IN pportofloadingid INT, IN pportofdischargeid INT, IN pshippinglineid INT, IN pdestshipsagentid INT, IN pgrossweight DECIMAL(14,3), IN pvolume DECIMAL(14,3),
  IN pforwardingagentid INT, IN pdestinationagentid INT, IN pstamp DATETIME, IN ploadingterminalid INT, IN pvesselid INT, IN pcontainernumber VARCHAR(100), IN pdirection VARCHAR(20),
  IN puserid INT, IN pvoyage VARCHAR(50), IN psealnumber VARCHAR(100), IN pcontainertypeid INT, IN pcepsRotation VARCHAR(100), IN ptransitport INT,
  IN pdischargeterminal INT, IN protationDate DATETIME, IN ptransit TINYINT(1), IN pJobType VARCHAR(50), IN pBoxFileNo VARCHAR(50), IN pDeclarationNumber VARCHAR(100),
  IN pContainerMix VARCHAR(50), IN pCARLCL INT, IN pDeptID INT, IN p20FT INT, IN p40FT INT, IN pJobAttribute VARCHAR(100), IN pEstimateBL TINYINT(1), IN pFreeDays INT)
BEGIN
  -- A full import/export bill of lading as the full load screen updates it (the fields addoceanmasterTransitAndLog saves);
  -- its job number, status and stamp stay. Its container among the shipment's containers follows the new number.
  DECLARE vold VARCHAR(100);
  SELECT ContainerNumber INTO vold FROM oceanmasters WHERE oceanmasterid = poceanmasterid;
  UPDATE oceanmasters SET ETA = IFNULL(DATE(peta), ETA), NoOfUnits = IFNULL(pnoofunits, 0), BillOfLading = pbilloflading, BookingNumber = IFNULL(pbookingnumber, ''),
    SailingDate = psailingdate, PortOfLoadingId = IFNULL(pportofloadingid, 0), PortOfDischargeId = IFNULL(pportofdischargeid, 0), ShippingLineId = IFNULL(pshippinglineid, 0),
    DestShipsAgId = IFNULL(pdestshipsagentid, 0), GrossWeight = IFNULL(pgrossweight, 0), Volume = IFNULL(pvolume, 0), ForwardingAgentId = IFNULL(pforwardingagentid, 0),
    DestinationAgentId = IFNULL(pdestinationagentid, 0), LoadingTerminalId = IFNULL(ploadingterminalid, 0), VesselId = IFNULL(pvesselid, 0),
    ContainerNumber = IFNULL(pcontainernumber, ''), Direction = IFNULL(pdirection, Direction), UserId = IFNULL(puserid, UserId), Voyage = IFNULL(pvoyage, ''),
    SealNumber = IFNULL(psealnumber, ''), ContainerTypeID = IFNULL(pcontainertypeid, 0), CEPSRotation = IFNULL(pcepsRotation, ''), TransitPortId = IFNULL(ptransitport, 0),
    DischargeTerminalId = IFNULL(pdischargeterminal, 0), RotationDate = protationDate, Transit = IFNULL(ptransit, 0), JobType = IFNULL(pJobType, ''),
    BoxFileNo = IFNULL(pBoxFileNo, ''), DeclarationNumber = IFNULL(pDeclarationNumber, ''), ContainerMix = IFNULL(pContainerMix, ''), CarLCL = IFNULL(pCARLCL, 0),
    DeptID = IFNULL(pDeptID, 0), T20FT = IFNULL(p20FT, 0), F40FT = IFNULL(p40FT, 0), JobAttribute = IFNULL(pJobAttribute, ''), EstimateBL = IFNULL(pEstimateBL, 0),
    FreeDays = IFNULL(pFreeDays, 0)
  WHERE oceanmasterid = poceanmasterid;
  UPDATE shipmentcontainers SET containerNumber = IFNULL(pcontainernumber, ''), sealNumber = IFNULL(psealnumber, '')
  WHERE oceanmasterid = poceanmasterid AND containerNumber = vold;
END //
DELIMITER ;
