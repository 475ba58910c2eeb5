DELIMITER //
-- A house's free hand tracking (Track Conso Shipment, free hand and groupage pages), with the employee on it, the
-- charges (freight plus handling) and their currency.
CREATE PROCEDURE selecttrackingconsolidation(IN pNorrarixID INT)
BEGIN
  SELECT t.NorrarixID norrarixid, IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') employeeLastName,
    IFNULL(e.employeemiddlename, '') employeeMiddleName, t.DocsReceived, t.DateDocsReceived, t.ManifestSent, t.DateManifestSent, t.InternalDORelease,
    t.InternalDOReleaseDate, t.AdminChargesPaid, t.DateChargesPaid, t.ClearingByCompany, t.ShippingRemarks, t.ConsoStatus, t.ReadyForBilling,
    t.QuotationSent, IFNULL(t.DateUpdated, '2001-01-01') DateUpdated, t.FreightAmount, t.HandlingCharges, t.FreightAmount + t.HandlingCharges TotalCharges,
    IFNULL(c.currencysymbol, '') CurrencySymbol
  FROM trackingconsolidation t
  LEFT JOIN employees e ON e.employeeid = t.EmployeeID
  LEFT JOIN freightcurrencies c ON c.freightcurrencyid = t.CurrencyID
  WHERE t.NorrarixID = pNorrarixID;
END //
DELIMITER ;
