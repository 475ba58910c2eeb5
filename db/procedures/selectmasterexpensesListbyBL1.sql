DELIMITER //
CREATE PROCEDURE selectmasterexpensesListbyBL1(IN pmasterid INT)
BEGIN
  SELECT m.masterexpenseid, m.masterinvoiceamount, m.masterid, IFNULL(o.BillOfLading, m.BillOfLading) billoflading, IFNULL(o.ContainerNumber, '') containernumber,
    m.masterinvoicenumber, IFNULL(m.masterinvoicedate, DATE(m.stamp)) masterinvoicedate, m.vendortype, m.vendorid, m.amountreimbursed
  FROM masterexpenses m
    LEFT JOIN oceanmasters o ON o.oceanmasterid = m.masterid
  WHERE m.masterid = pmasterid
  ORDER BY m.masterinvoicedate, m.masterexpenseid;
END //
DELIMITER ;
