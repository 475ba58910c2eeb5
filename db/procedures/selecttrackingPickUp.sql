DELIMITER //
-- A house's pick-up tracking (Track Conso Shipment, pick-up page), with the employee on it, the charges (freight plus
-- handling) and their currency.
CREATE PROCEDURE selecttrackingPickUp(IN pNorrarixID INT)
BEGIN
  SELECT t.NorrarixID norrarixid, IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') employeeLastName,
    IFNULL(e.employeemiddlename, '') employeeMiddleName, t.DocsReceived, t.DateDocsReceived, t.ManifestSent, t.DateManifestSent, t.InternalDORelease,
    t.InternalDOReleaseDate, t.AdminChargesPaid, t.DateChargesPaid, t.DropConfirmed, t.CargoPicked, t.PickUpType, t.PickUpLocation, t.PickUpDate,
    t.ClearingByCompany, t.ShippingRemarks, t.ETD, t.ConsoStatus, t.ReadyForBilling, t.QuotationSent, IFNULL(t.DateUpdated, '2001-01-01') DateUpdated,
    t.FreightAmount, t.HandlingCharges, t.FreightAmount + t.HandlingCharges TotalCharges, IFNULL(c.currencysymbol, '') CurrencySymbol, t.Booked,
    t.BookingReference, t.BookingDate
  FROM trackingpickup t
  LEFT JOIN employees e ON e.employeeid = t.EmployeeID
  LEFT JOIN freightcurrencies c ON c.freightcurrencyid = t.CurrencyID
  WHERE t.NorrarixID = pNorrarixID;
END //
DELIMITER ;
