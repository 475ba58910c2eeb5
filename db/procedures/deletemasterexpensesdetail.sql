DELIMITER //
CREATE PROCEDURE deletemasterexpensesdetail(IN pmasterexpensesdetailid INT)
BEGIN
  DELETE FROM masterexpensesdetails WHERE masterinvoicedetailid = pmasterexpensesdetailid;
END //
DELIMITER ;
