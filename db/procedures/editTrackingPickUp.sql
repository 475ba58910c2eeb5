DELIMITER //
-- Track Conso Shipment, pick-up page, Update: the house's pick-up tracking (trackingpickup, one row a house) takes the
-- values given (a row is made for a house that has none; the page has no other save), and the house takes the status given.
CREATE PROCEDURE editTrackingPickUp(IN pNorrarixID INT, IN pEmployeeID INT, IN pDropConfirmed TINYINT, IN pPickUpType VARCHAR(50), IN pCargoPicked TINYINT,
  IN pPickUpLocation VARCHAR(255), IN pPickUpDate DATETIME, IN pETA DATETIME, IN pBookingDate DATETIME, IN pAdminChargesPaid TINYINT,
  IN pInternalDORelease TINYINT, IN pDocsReceived TINYINT, IN pDateDocsreceived DATETIME, IN pPickUpStatus VARCHAR(100), IN pManifestSent TINYINT,
  IN pDateManifestSent DATETIME, IN pInternalDOReleaseDate DATETIME, IN pShippingRemarks VARCHAR(500), IN pUserID INT, IN pCompanyClearing TINYINT,
  IN pQuotationSent TINYINT, IN pReadyForBilling TINYINT, IN pDateUpdated DATETIME, IN pFreightAmount DECIMAL(16,2), IN pHandlingCharges DECIMAL(16,2),
  IN pCurrencyID INT, IN pLocalAdminChargesPaidAmt DECIMAL(16,2), IN pETD DATETIME, IN pBooked TINYINT, IN pBookingReference VARCHAR(100))
BEGIN
  INSERT INTO trackingpickup (NorrarixID) VALUES (pNorrarixID) ON DUPLICATE KEY UPDATE NorrarixID = NorrarixID;
  UPDATE trackingpickup SET EmployeeID = IFNULL(pEmployeeID, 0), DropConfirmed = IFNULL(pDropConfirmed, 0), PickUpType = IFNULL(pPickUpType, ''),
    CargoPicked = IFNULL(pCargoPicked, 0), PickUpLocation = IFNULL(pPickUpLocation, ''), PickUpDate = IFNULL(pPickUpDate, '2001-01-01'), ETA = pETA,
    BookingDate = IFNULL(pBookingDate, '2001-01-01'), AdminChargesPaid = IFNULL(pAdminChargesPaid, 0), InternalDORelease = IFNULL(pInternalDORelease, 0),
    DocsReceived = IFNULL(pDocsReceived, 0), DateDocsReceived = IFNULL(pDateDocsreceived, '2001-01-01'), ConsoStatus = IFNULL(pPickUpStatus, ''),
    ManifestSent = IFNULL(pManifestSent, 0), DateManifestSent = IFNULL(pDateManifestSent, '2001-01-01'),
    InternalDOReleaseDate = IFNULL(pInternalDOReleaseDate, '2001-01-01'), ShippingRemarks = IFNULL(pShippingRemarks, ''), UserID = IFNULL(pUserID, 0),
    ClearingByCompany = IFNULL(pCompanyClearing, 0), QuotationSent = IFNULL(pQuotationSent, 0), ReadyForBilling = IFNULL(pReadyForBilling, 0),
    DateUpdated = pDateUpdated, FreightAmount = IFNULL(pFreightAmount, 0), HandlingCharges = IFNULL(pHandlingCharges, 0), CurrencyID = IFNULL(pCurrencyID, 0),
    LocalAdminChargesPaidAmt = IFNULL(pLocalAdminChargesPaidAmt, 0), ETD = IFNULL(pETD, '2001-01-01'), Booked = IFNULL(pBooked, 0),
    BookingReference = IFNULL(pBookingReference, '')
  WHERE NorrarixID = pNorrarixID;
  UPDATE norrarix SET trackingstatus = pPickUpStatus WHERE norrarixid = pNorrarixID AND IFNULL(pPickUpStatus, '') <> '';
END //
DELIMITER ;
