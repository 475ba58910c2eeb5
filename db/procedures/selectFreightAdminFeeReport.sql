DELIMITER //
-- Processing (admin) fees paid in the period, split by where and how they were paid.
CREATE PROCEDURE selectFreightAdminFeeReport(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(sl.shippinglinename, '') ShippingLinename, IFNULL(om.ContainerNumber, '') ContainerNumber,
    IFNULL(om.JobNumber, '') JobNumber, IFNULL(om.BoxFileNo, '') BoxFileNo, IFNULL(om.BookingNumber, '') BookingNumber, IFNULL(om.BillOfLading, '') BillOfLading,
    f.LineFreight, f.FreightCommission, f.freight, f.freightDocumentCommission FreightDocumentCommission, f.freightpayment, f.PrincipalFreightDue, f.PrincipalTotalPaid,
    f.FreightDate, f.FreightInstructions, IF(f.DocReleased, 'Yes', 'No') DocReleased, f.DateReleased, f.DateReceived, IFNULL(c.clientname, '') clientname,
    p.amountpaid, IF(p.PlacePaid = 'ORIGIN', p.amountpaid, 0) Origin, IF(p.PlacePaid <> 'ORIGIN' AND p.paymentmode = 'CASH', p.amountpaid, 0) Cash,
    IF(p.PlacePaid <> 'ORIGIN' AND p.paymentmode <> 'CASH', p.amountpaid, 0) bank, p.datepaid, p.paymentmode, IFNULL(pc.currencysymbol, '') AdminCurrency
  FROM freightprocessingpayments p
    JOIN freights f ON f.freightid = p.freightid
    LEFT JOIN norrarix n ON n.norrarixid = f.houseID
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
    LEFT JOIN freightcurrencies pc ON pc.freightcurrencyid = p.CurrencyID
  WHERE 1 = 1 AND p.datepaid BETWEEN pdatefrom AND pdateto
  ORDER BY p.datepaid, p.processID;
END //
DELIMITER ;
