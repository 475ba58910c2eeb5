DELIMITER //
-- Disbursements: the lines of the disbursements (master expenses) dated in the period that were spent on the customer's
-- jobs (the house of the line, else of the expense; every customer when pClientID is 0), with the charge, who it was
-- paid to and its amount.
CREATE PROCEDURE selectAllMasterExpenses(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  SELECT d.masterinvoicedetailid, m.masterinvoicenotes, IFNULL(d.invoicedate, m.masterinvoicedate) masterinvoicedate,
    IF(d.invoicenumber <> '', d.invoicenumber, m.masterinvoicenumber) masterinvoicenumber, m.masterinvoiceamount, d.RecipientID employeeID,
    IFNULL(ch.chargetype, '') CType, IFNULL(ch.UnitMeasure, '') UnitMeasure, IFNULL(ch.chargetype, '') ChargeType, IFNULL(ch.chargename, '') Chargename,
    d.Rate, d.Qty, d.Description, IFNULL(CONCAT_WS(' ', e.employeename, e.employeelastname), '') employeename, d.masterchargeamount,
    IFNULL(c.clientname, '') clientname, IFNULL(n.HouseBillOfLading, IF(d.BillOfLading <> '', d.BillOfLading, m.BillOfLading)) HouseBillOfLading,
    IFNULL(n.ReferenceNumber, '') JobNumber, d.Qty NoOfUnits
  FROM masterexpensesdetails d
    INNER JOIN masterexpenses m ON m.masterexpenseid = d.masterinvoiceid
    LEFT JOIN norrarix n ON n.norrarixid = IF(d.houseid <> 0, d.houseid, m.houseid)
    LEFT JOIN clients c ON c.ClientId = IFNULL(n.clientid, m.clientid)
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid
    LEFT JOIN employees e ON e.employeeid = d.RecipientID
  WHERE IFNULL(d.ExpenseDate, IFNULL(d.invoicedate, m.masterinvoicedate)) BETWEEN pdatefrom AND pdateto
    AND (IFNULL(pClientID, 0) = 0 OR IFNULL(n.clientid, m.clientid) = pClientID)
  ORDER BY masterinvoicedate, d.masterinvoicedetailid;
END //
DELIMITER ;
