DELIMITER //
-- The day book's bills payable: the vendor bills dated the day, by the charge billed (else their description).
CREATE PROCEDURE rptDayBookBills(IN pdate DATE)
BEGIN
  SELECT IFNULL(ch.chargename, b.billDescription) expensesdescription, IFNULL(sa.shippingagentname, '') shippingagentname, b.billamount, b.billinvoicenumber, b.billdate
  FROM bills b LEFT JOIN charges ch ON ch.chargeid = b.chargeid LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
  WHERE b.billdate = pdate ORDER BY b.billid;
END //
DELIMITER ;
