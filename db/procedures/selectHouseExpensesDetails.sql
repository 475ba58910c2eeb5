DELIMITER //
-- BL/AWB Income / Expenditure, expenditure: the disbursement lines (master expenses) in the currency spent on the
-- houses whose house BL, master BL or container number is pcontainer, with who they were paid to.
CREATE PROCEDURE selectHouseExpensesDetails(IN pcontainer VARCHAR(100), IN pCurrencyId INT)
BEGIN
  SELECT IFNULL(om.BillOfLading, m.BillOfLading) BillOfLading, IFNULL(e.employeeaddress, '') employeeaddress, IFNULL(CONCAT_WS(' ', e.employeename, e.employeelastname), '') employeename,
    d.Description, IFNULL(d.ExpenseDate, IFNULL(d.invoicedate, m.masterinvoicedate)) masterExpensesDate, d.masterchargeamount, IFNULL(ch.chargetype, '') ChargeType,
    IFNULL(ch.chargename, '') chargename, IFNULL(c.clientcountry, '') clientcountry, IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientaddress, '') clientaddress,
    IFNULL(c.clientname, '') clientname, m.masterinvoicenotes Notes, n.HouseBillOfLading, IFNULL(om.ContainerNumber, '') ContainerNumber, om.ETA,
    IFNULL(om.BookingNumber, '') BookingNumber, IFNULL(om.JobNumber, '') jobNumber
  FROM masterexpensesdetails d
    INNER JOIN masterexpenses m ON m.masterexpenseid = d.masterinvoiceid
    INNER JOIN norrarix n ON n.norrarixid = IF(d.houseid <> 0, d.houseid, m.houseid)
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid
    LEFT JOIN employees e ON e.employeeid = d.RecipientID
  WHERE pcontainer <> '' AND (n.HouseBillOfLading = pcontainer OR om.BillOfLading = pcontainer OR om.ContainerNumber = pcontainer)
    AND (IFNULL(pCurrencyId, 0) = 0 OR m.CurrencyID IN (0, pCurrencyId))
  ORDER BY masterExpensesDate, d.masterinvoicedetailid;
END //
DELIMITER ;
