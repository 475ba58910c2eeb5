DELIMITER //
-- Track Conso Shipment, free hand (and groupage) page, Add for a house that has its free hand tracking: the tracking
-- takes the values given (a row is made for a house that has none), and the house takes the status given.
CREATE PROCEDURE editFreeHandShipment(IN pNorrarixID INT, IN pEmployeeID INT, IN pDocsReceived TINYINT, IN pDateDocsreceived DATETIME,
  IN pAdminChargesPaid TINYINT, IN pTrackingStatus VARCHAR(100), IN pManifestSent TINYINT, IN pDateManifestSent DATETIME, IN pInternalDORelease TINYINT,
  IN pInternalDOReleaseDate DATETIME, IN pETA DATETIME, IN pUserID INT, IN pCompanyClearing TINYINT, IN pQuotation TINYINT,
  IN pShippingRemarks VARCHAR(500), IN pReadyForBilling TINYINT, IN pDateUpdated DATETIME, IN pFreightAmount DECIMAL(16,2),
  IN pHandlingCharges DECIMAL(16,2), IN pCurrencyID INT)
BEGIN
  INSERT INTO trackingconsolidation (NorrarixID) VALUES (pNorrarixID) ON DUPLICATE KEY UPDATE NorrarixID = NorrarixID;
  UPDATE trackingconsolidation SET EmployeeID = IFNULL(pEmployeeID, 0), DocsReceived = IFNULL(pDocsReceived, 0),
    DateDocsReceived = IFNULL(pDateDocsreceived, '2001-01-01'), AdminChargesPaid = IFNULL(pAdminChargesPaid, 0), ConsoStatus = IFNULL(pTrackingStatus, ''),
    ManifestSent = IFNULL(pManifestSent, 0), DateManifestSent = IFNULL(pDateManifestSent, '2001-01-01'), InternalDORelease = IFNULL(pInternalDORelease, 0),
    InternalDOReleaseDate = IFNULL(pInternalDOReleaseDate, '2001-01-01'), ETA = pETA, UserID = IFNULL(pUserID, 0), ClearingByCompany = IFNULL(pCompanyClearing, 0),
    QuotationSent = IFNULL(pQuotation, 0), ShippingRemarks = IFNULL(pShippingRemarks, ''), ReadyForBilling = IFNULL(pReadyForBilling, 0),
    DateUpdated = pDateUpdated, FreightAmount = IFNULL(pFreightAmount, 0), HandlingCharges = IFNULL(pHandlingCharges, 0), CurrencyID = IFNULL(pCurrencyID, 0)
  WHERE NorrarixID = pNorrarixID;
  UPDATE norrarix SET trackingstatus = pTrackingStatus WHERE norrarixid = pNorrarixID AND IFNULL(pTrackingStatus, '') <> '';
END //
DELIMITER ;
