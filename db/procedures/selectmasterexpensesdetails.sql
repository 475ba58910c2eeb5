DELIMITER //
CREATE PROCEDURE selectmasterexpensesdetails(IN pinvoiceid INT)
BEGIN
  SELECT d.masterinvoicedetailid, d.masterchargeamount, d.masterinvoiceid, m.masterid, d.masterchargeid, IFNULL(c.chargename, '') chargename
  FROM masterexpensesdetails d
    INNER JOIN masterexpenses m ON m.masterexpenseid = d.masterinvoiceid
    LEFT JOIN charges c ON c.chargeid = d.masterchargeid
  WHERE d.masterinvoiceid = pinvoiceid
  ORDER BY d.masterinvoicedetailid;
END //
DELIMITER ;
