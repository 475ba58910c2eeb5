DELIMITER //
-- Track Conso Shipment, free hand (and groupage) page, Add for a house with no free hand tracking yet: its tracking
-- (trackingconsolidation, one row a house) is written, and the house takes the status given (the lists show it).
CREATE PROCEDURE addFreeHandShipment(IN pNorrarixID INT, IN pEmployeeID INT, IN pAdminChargesPaid TINYINT, IN pInternalDORelease TINYINT,
  IN pDocsReceived TINYINT, IN pDateDocsreceived DATETIME, IN pTrackingStatus VARCHAR(100), IN pManifestSent TINYINT, IN pDateManifestSent DATETIME,
  IN pInternalDOReleaseDate DATETIME, IN pETA DATETIME, IN pShippingRemarks VARCHAR(500), IN pUserID INT, IN pCompanyClearing TINYINT,
  IN pQuotation TINYINT, IN pReadyForBilling TINYINT, IN pDateUpdated DATETIME, IN pFreightAmount DECIMAL(16,2), IN pHandlingCharges DECIMAL(16,2),
  IN pCurrencyID INT)
BEGIN
  INSERT INTO trackingconsolidation (NorrarixID, EmployeeID, DocsReceived, DateDocsReceived, ManifestSent, DateManifestSent, InternalDORelease,
    InternalDOReleaseDate, AdminChargesPaid, ETA, ShippingRemarks, ClearingByCompany, QuotationSent, ReadyForBilling, ConsoStatus, FreightAmount,
    HandlingCharges, CurrencyID, UserID, DateUpdated)
  VALUES (pNorrarixID, IFNULL(pEmployeeID, 0), IFNULL(pDocsReceived, 0), IFNULL(pDateDocsreceived, '2001-01-01'), IFNULL(pManifestSent, 0),
    IFNULL(pDateManifestSent, '2001-01-01'), IFNULL(pInternalDORelease, 0), IFNULL(pInternalDOReleaseDate, '2001-01-01'), IFNULL(pAdminChargesPaid, 0),
    pETA, IFNULL(pShippingRemarks, ''), IFNULL(pCompanyClearing, 0), IFNULL(pQuotation, 0), IFNULL(pReadyForBilling, 0), IFNULL(pTrackingStatus, ''),
    IFNULL(pFreightAmount, 0), IFNULL(pHandlingCharges, 0), IFNULL(pCurrencyID, 0), IFNULL(pUserID, 0), pDateUpdated);
  UPDATE norrarix SET trackingstatus = pTrackingStatus WHERE norrarixid = pNorrarixID AND IFNULL(pTrackingStatus, '') <> '';
END //
DELIMITER ;
