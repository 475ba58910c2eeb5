DELIMITER //
CREATE PROCEDURE addoceanmasterExWarehousing(IN poriginForwarder INT, IN pbilloflading VARCHAR(100), IN pnotify VARCHAR(255), IN pconsignee INT, IN pshippinglineid INT,
  IN pportofdischargeid INT, IN pcontainernumber VARCHAR(100), IN pdirection VARCHAR(20), IN puserid INT, IN pdescription VARCHAR(255), IN pPackageType VARCHAR(100),
  IN pNoOfPkgs INT, IN pPkgWt DECIMAL(14,3), IN pUnits SMALLINT, IN pContainerTypeID INT, IN pVesselID INT, IN pDeclarationNumber VARCHAR(100), IN pJobType VARCHAR(50),
  IN pWR VARCHAR(50), IN pEstimateBL TINYINT(1), IN pHouseID INT, IN pMasterID INT)
BEGIN
  -- An ex-warehousing or re-export entry: a master, its one house for the consignee and the package taken out under the warehouse receipt.
  -- With pMasterID and pHouseID of an entry loaded from the list, that entry is updated instead.
  DECLARE vid INT DEFAULT IFNULL(pMasterID, 0);
  DECLARE hid INT DEFAULT IFNULL(pHouseID, 0);
  IF vid = 0 THEN
    INSERT INTO oceanmasters (ETA, BillOfLading, ForwardingAgentId, ShippingLineId, PortOfDischargeId, ContainerNumber, Direction, UserId, ContainerTypeID, VesselId,
      DeclarationNumber, JobType, WarehouseReceipt, EstimateBL, NoOfUnits)
    VALUES (CURDATE(), pbilloflading, IFNULL(poriginForwarder, 0), IFNULL(pshippinglineid, 0), IFNULL(pportofdischargeid, 0), IFNULL(pcontainernumber, ''),
      IFNULL(pdirection, 'Import'), puserid, IFNULL(pContainerTypeID, 0), IFNULL(pVesselID, 0), IFNULL(pDeclarationNumber, ''), IFNULL(pJobType, ''), IFNULL(pWR, ''),
      IFNULL(pEstimateBL, 0), IFNULL(pUnits, 0));
    SET vid = LAST_INSERT_ID();
    UPDATE oceanmasters SET JobNumber = CONCAT('J', LPAD(vid, 6, '0')) WHERE oceanmasterid = vid;
    INSERT INTO oceanmastertracking (oceanmasterid, eventname, eventstatus, details, userid) VALUES (vid, 'NEW BL', 'Expected', pbilloflading, puserid);
  ELSE
    UPDATE oceanmasters SET BillOfLading = pbilloflading, ForwardingAgentId = IFNULL(poriginForwarder, 0), ContainerNumber = IFNULL(pcontainernumber, ''),
      ContainerTypeID = IFNULL(pContainerTypeID, 0), DeclarationNumber = IFNULL(pDeclarationNumber, ''), JobType = IFNULL(pJobType, ''), EstimateBL = IFNULL(pEstimateBL, 0),
      NoOfUnits = IFNULL(pUnits, 0)
    WHERE oceanmasterid = vid;
  END IF;
  IF hid = 0 THEN
    INSERT INTO norrarix (oceanmasterid, clientid, notify, HouseBillOfLading, JobDescription, PackageType, NoOfPkgs, Units, weight, ContainerStatus, userid)
    VALUES (vid, pconsignee, IFNULL(pnotify, ''), pbilloflading, IFNULL(pdescription, ''), IFNULL(pPackageType, ''), IFNULL(pNoOfPkgs, 0), IFNULL(pUnits, 0), IFNULL(pPkgWt, 0),
      IFNULL(pJobType, ''), puserid);
    SET hid = LAST_INSERT_ID();
    INSERT INTO packages (norrarixid, clientid, description, packagetype, packageweight, NoOfPkgs, PkgQtyLeft, SerialNo, DateReceived, UserID, NoOfLocationUnits, packagestatus)
    VALUES (hid, pconsignee, IFNULL(pdescription, ''), IFNULL(pPackageType, ''), IFNULL(pPkgWt, 0), IFNULL(pNoOfPkgs, 0), IFNULL(pNoOfPkgs, 0), IFNULL(pWR, ''), NOW(), puserid, 1,
      'IN GOOD CONDITION');
  ELSE
    UPDATE norrarix SET clientid = pconsignee, notify = IFNULL(pnotify, ''), HouseBillOfLading = pbilloflading, JobDescription = IFNULL(pdescription, ''),
      PackageType = IFNULL(pPackageType, ''), NoOfPkgs = IFNULL(pNoOfPkgs, 0), Units = IFNULL(pUnits, 0), weight = IFNULL(pPkgWt, 0), ContainerStatus = IFNULL(pJobType, '')
    WHERE norrarixid = hid;
    UPDATE packages SET clientid = pconsignee, description = IFNULL(pdescription, ''), packagetype = IFNULL(pPackageType, ''), packageweight = IFNULL(pPkgWt, 0),
      NoOfPkgs = IFNULL(pNoOfPkgs, 0)
    WHERE norrarixid = hid;
  END IF;
  SELECT oceanmasterid, ETA, Voyage, BillOfLading, JobNumber FROM oceanmasters WHERE oceanmasterid = vid;
END //
DELIMITER ;
