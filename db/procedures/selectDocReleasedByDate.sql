DELIMITER //
CREATE PROCEDURE selectDocReleasedByDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(sl.shippinglinename, '') ShippingLinename, om.ContainerNumber, om.JobNumber, om.BoxFileNo, om.BookingNumber,
    om.BillOfLading, f.LineFreight, f.FreightCommission, f.freight, f.freightDocumentCommission FreightDocumentCommission, f.freightpayment, f.PrincipalFreightDue,
    f.PrincipalTotalPaid, f.FreightDate, f.FreightInstructions, f.DocReleased, IFNULL(c.clientname, '') clientname, f.DateReleased, f.DateReceived
  FROM freights f
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE f.DocReleased = 1 AND f.DateReleased BETWEEN pdatefrom AND pdateto
  ORDER BY f.DateReleased;
END //
DELIMITER ;
