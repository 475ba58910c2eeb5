DELIMITER //
-- Line Pay Due: freights dated in the period whose line share is not paid in full. Freight figures: a freight's line
-- share is LineFreight, paid to the line by LINE payments; the principal's share (PrincipalAmt) is what is left of the
-- freight after the line's share and our freight and document commissions; the client owes the freight invoices of the
-- house, paid by RECEIPT payments.
CREATE PROCEDURE selectLineFreightDueByDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(sl.shippinglinename, '') ShippingLinename, om.ContainerNumber, om.JobNumber, om.BoxFileNo, om.BookingNumber,
    om.BillOfLading, f.LineFreight, f.FreightCommission, f.freight, f.freightDocumentCommission FreightDocumentCommission, f.freightpayment,
    GREATEST(f.freight - f.LineFreight - f.FreightCommission - f.freightDocumentCommission, 0) - f.PrincipalTotalPaid PrincipalFreightDue, f.PrincipalTotalPaid, IFNULL(f.FreightDate, DATE(f.freightstamp)) FreightDate,
    f.LineFreight - IFNULL(lp.paid, 0) LineFreightDue, IFNULL(lp.paid, 0) LineFreightPaid, IFNULL(cp.paid, 0) customerTotalPaid,
    IFNULL(ci.invoiced, 0) - IFNULL(cp.paid, 0) customerAmtDue, f.FreightInstructions, f.FreightCommission + f.freightDocumentCommission ActualFreightCommission,
    IF(f.DocReleased, 'Yes', 'No') DocReleased, IFNULL(c.clientname, '') clientname, IFNULL(cp.bank, 0) frBank, IFNULL(cp.cash, 0) frCash, IFNULL(cp.origin, 0) frOrigin, GREATEST(f.freight - f.LineFreight - f.FreightCommission - f.freightDocumentCommission, 0) PrincipalAmt
  FROM freights f
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
    LEFT JOIN (SELECT freightid, SUM(amountpaid) paid FROM freightpayments WHERE PaymentType = 'LINE' GROUP BY freightid) lp ON lp.freightid = f.freightid
    LEFT JOIN (SELECT houseid, SUM(invoiceamount) invoiced FROM freightinvoices WHERE houseid > 0 GROUP BY houseid) ci ON ci.houseid = f.houseID
    LEFT JOIN (SELECT fi.houseid, SUM(p.amountpaid) paid, SUM(IF(p.paymentmode = 'CASH', p.amountpaid, 0)) cash, SUM(IF(p.paymentmode = 'ORIGIN', p.amountpaid, 0)) origin,
        SUM(IF(p.paymentmode IN ('CASH', 'ORIGIN'), 0, p.amountpaid)) bank
      FROM freightpayments p INNER JOIN freightinvoices fi ON fi.freightinvoiceid = p.invoiceid WHERE p.PaymentType = 'RECEIPT' GROUP BY fi.houseid) cp ON cp.houseid = f.houseID
  WHERE f.LineFreight - IFNULL(lp.paid, 0) > 0 AND IFNULL(f.FreightDate, DATE(f.freightstamp)) BETWEEN pdatefrom AND pdateto
  ORDER BY f.FreightDate, f.freightid;
END //
DELIMITER ;
