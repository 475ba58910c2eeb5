DELIMITER //
CREATE PROCEDURE addoceanmasterPettyCash1(IN poriginForwarder INT, IN pbilloflading VARCHAR(100), IN pnotify VARCHAR(255), IN pconsignee INT, IN pshippinglineid INT, IN pportofdischargeid INT, IN pPortOfLoadingId INT, IN pcontainernumber VARCHAR(100), IN pdirection VARCHAR(20), IN puserid INT, IN pdescription VARCHAR(255), IN pPackageType VARCHAR(100), IN pNoOfPkgs INT, IN pUnits SMALLINT, IN pContainerTypeID INT, IN pVesselID INT, IN pDeclarationNumber VARCHAR(100), IN pJobType VARCHAR(50), IN pWR VARCHAR(50), IN pCar INT, IN p40FT INT, IN p20FT INT, IN pEstimateBL TINYINT(1), IN pClientBLReference VARCHAR(100))
BEGIN
  -- A quick entry: one master and its one house for the consignee, under the same bill of lading, and its container among
  -- the shipment's containers (as a full load entry keeps it). It is Expected, as a full load BL is.
  DECLARE vid INT;
  INSERT INTO oceanmasters (ETA, BillOfLading, PortOfLoadingId, PortOfDischargeId, ShippingLineId, VesselId, ForwardingAgentId, ContainerTypeID,
    ContainerNumber, Direction, JobType, DeclarationNumber, WarehouseReceipt, CarLCL, F40FT, T20FT, EstimateBL, ClientBLReference, NoOfUnits, UserId, Status)
  VALUES (CURDATE(), pbilloflading, pPortOfLoadingId, pportofdischargeid, pshippinglineid, pVesselID, poriginForwarder, pContainerTypeID,
    IFNULL(pcontainernumber, ''), pdirection, IFNULL(pJobType, ''), IFNULL(pDeclarationNumber, ''), IFNULL(pWR, ''), IFNULL(pCar, 0), IFNULL(p40FT, 0), IFNULL(p20FT, 0),
    IFNULL(pEstimateBL, 0), IFNULL(pClientBLReference, ''), pUnits, puserid, 'Expected');
  SET vid = LAST_INSERT_ID();
  UPDATE oceanmasters SET JobNumber = CONCAT('J', LPAD(vid, 6, '0')) WHERE oceanmasterid = vid;
  IF IFNULL(pcontainernumber, '') <> '' THEN
    INSERT INTO shipmentcontainers (oceanmasterid, containerNumber, containertype)
    SELECT vid, pcontainernumber, IFNULL(ct.containertypename, '') FROM (SELECT 1) x LEFT JOIN containertypes ct ON ct.containertypeid = pContainerTypeID;
  END IF;
  INSERT INTO norrarix (oceanmasterid, clientid, notify, HouseBillOfLading, JobDescription, PackageType, NoOfPkgs, Units, userid)
  VALUES (vid, pconsignee, IFNULL(pnotify, ''), pbilloflading, IFNULL(pdescription, ''), IFNULL(pPackageType, ''), IFNULL(pNoOfPkgs, 0), IFNULL(pUnits, 0), puserid);
  SELECT oceanmasterid, ETA, Voyage, BillOfLading, JobNumber FROM oceanmasters WHERE oceanmasterid = vid;
END //
DELIMITER ;
