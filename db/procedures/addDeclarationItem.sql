DELIMITER //
-- Saves a declaration row of the package's grid: a new one (pDeclarationItemID 0) or, given its id, the one saved
-- before. A removal (not the master document) takes its quantity off the package's quantity left; a change moves it.
-- adddeclarationitem, the same name to the server, is called with another parameter set (pdatepaid, pSuppUnitID,
-- account ids) by declarationitem.vb's overload that no screen reaches: that call cannot be served.
CREATE PROCEDURE addDeclarationItem(IN pGrossWeight DECIMAL(16,3), IN pdeclarationdate DATE, IN pNetWeight DECIMAL(16,3), IN pFOB DECIMAL(16,2), IN puserid INT,
  IN pDeclarationNumber VARCHAR(100), IN pCPC VARCHAR(20), IN pSuppUnit DECIMAL(16,3), IN pFreight DECIMAL(16,2), IN pInsurance DECIMAL(16,2), IN pMasterDocument TINYINT(1),
  IN pPackageID INT, IN pPackageRemarks VARCHAR(255), IN pReferenceNo VARCHAR(100), IN pQuantity INT, IN pCIF DECIMAL(16,2), IN pVAT DECIMAL(16,2),
  IN pExchangeRate DECIMAL(16,6), IN pDuty DECIMAL(16,2), IN pDeclarationItemID INT)
BEGIN
  DECLARE vid INT DEFAULT IFNULL(pDeclarationItemID, 0);
  IF vid > 0 THEN
    UPDATE packages p JOIN declarationitems d ON d.PackageID = p.packageid SET p.PkgQtyLeft = p.PkgQtyLeft + d.Quantity
    WHERE d.DeclarationItemid = vid AND d.MasterDocument = 0;
    UPDATE declarationitems SET MasterDocument = IFNULL(pMasterDocument, 0), DeclarationDate = pdeclarationdate, CPC = IFNULL(pCPC, ''), ReferenceNo = IFNULL(pReferenceNo, ''),
      Declarationnumber = IFNULL(pDeclarationNumber, ''), Quantity = IFNULL(pQuantity, 0), GrossWeight = IFNULL(pGrossWeight, 0), NetWeight = IFNULL(pNetWeight, 0),
      SuppUnit = IFNULL(pSuppUnit, 0), FOB = IFNULL(pFOB, 0), Freight = IFNULL(pFreight, 0), Insurance = IFNULL(pInsurance, 0), CIF = IFNULL(pCIF, 0), VAT = IFNULL(pVAT, 0),
      Duty = IFNULL(pDuty, 0), ExchangeRate = IFNULL(pExchangeRate, 0), UserID = IFNULL(puserid, 0)
    WHERE DeclarationItemid = vid;
  ELSE
    INSERT INTO declarationitems (PackageID, MasterDocument, DeclarationDate, CPC, ReferenceNo, Declarationnumber, Quantity, GrossWeight, NetWeight, SuppUnit, FOB, Freight,
      Insurance, CIF, VAT, Duty, ExchangeRate, UserID)
    VALUES (pPackageID, IFNULL(pMasterDocument, 0), pdeclarationdate, IFNULL(pCPC, ''), IFNULL(pReferenceNo, ''), IFNULL(pDeclarationNumber, ''), IFNULL(pQuantity, 0),
      IFNULL(pGrossWeight, 0), IFNULL(pNetWeight, 0), IFNULL(pSuppUnit, 0), IFNULL(pFOB, 0), IFNULL(pFreight, 0), IFNULL(pInsurance, 0), IFNULL(pCIF, 0), IFNULL(pVAT, 0),
      IFNULL(pDuty, 0), IFNULL(pExchangeRate, 0), IFNULL(puserid, 0));
    SET vid = LAST_INSERT_ID();
  END IF;
  UPDATE packages p JOIN declarationitems d ON d.PackageID = p.packageid SET p.PkgQtyLeft = p.PkgQtyLeft - d.Quantity
  WHERE d.DeclarationItemid = vid AND d.MasterDocument = 0;
  UPDATE packages SET PackageRemarks = IFNULL(pPackageRemarks, PackageRemarks) WHERE packageid = pPackageID;
END //
DELIMITER ;
