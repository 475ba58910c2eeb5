DELIMITER //
CREATE PROCEDURE invoicedetailTransport(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(c.chargename, '') chargename, d.chargeamount, d.chargetax, d.chargetype, d.chargeamount + d.chargetax + d.chargeLevy totalcharge,
    d.DetailDescription, d.chargeLevy, IFNULL(cc.ChargeCategoryName, '') ChargeCategory
  FROM clientinvoicedetails d
    LEFT JOIN charges c ON c.chargeid = d.chargeid
    LEFT JOIN chargecategories cc ON cc.ChargeCategoryid = c.CategoryId
  WHERE d.invoiceid = pinvoiceid
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
