DELIMITER //
CREATE PROCEDURE selectInvoicePackages(IN pinvoiceid INT)
BEGIN
  SELECT pk.packagetype PackageType, pk.placeofreceipt PlaceOfReceipt, pk.placeofdelivery PlaceOfDelivery, pk.packagestatus PackageStatus,
    pk.description Description, pk.Category ItemCategory, pk.description ItemDescription, pk.NoOfPkgs Quantity, pk.description ItemName
  FROM clientinvoices ci INNER JOIN packages pk ON pk.norrarixid = ci.houseid
  WHERE ci.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
