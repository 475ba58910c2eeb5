DELIMITER //
CREATE PROCEDURE selectmasterexpensesList(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT d.masterinvoicedetailid, d.masterchargeamount, m.masterexpenseid, m.masterinvoiceamount, m.masterid, IFNULL(o.BillOfLading, m.BillOfLading) billoflading,
    IFNULL(o.ContainerNumber, '') containernumber, m.masterinvoicenumber, IFNULL(m.masterinvoicedate, DATE(m.stamp)) masterinvoicedate, m.vendortype, m.vendorid,
    m.amountreimbursed, IFNULL(n.HouseBillOfLading, '') HouseBillOfLading, IFNULL(c.chargename, '') chargename
  FROM masterexpensesdetails d
    INNER JOIN masterexpenses m ON m.masterexpenseid = d.masterinvoiceid
    LEFT JOIN oceanmasters o ON o.oceanmasterid = m.masterid
    LEFT JOIN norrarix n ON n.norrarixid = IF(d.houseid <> 0, d.houseid, m.houseid)
    LEFT JOIN charges c ON c.chargeid = d.masterchargeid
  WHERE IFNULL(m.masterinvoicedate, DATE(m.stamp)) BETWEEN pdatefrom AND pdateto
  ORDER BY m.masterinvoicedate, m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
