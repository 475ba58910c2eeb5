DELIMITER //
-- BL Disbursement List > Reimburse: once the customer has been invoiced for the disbursement, it is marked reimbursed
-- in full (the list shows Yes). The money itself reaches the books through the customer's invoice and receipt.
CREATE PROCEDURE reimburse(IN pmasterexpenseid INT)
BEGIN
  UPDATE masterexpenses SET amountreimbursed = masterinvoiceamount WHERE masterexpenseid = pmasterexpenseid;
END //
DELIMITER ;
