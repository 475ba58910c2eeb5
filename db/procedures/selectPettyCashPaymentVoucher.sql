DELIMITER //
CREATE PROCEDURE selectPettyCashPaymentVoucher(IN pcustomer VARCHAR(150), IN ptransid INT)
BEGIN
  SELECT t.transactionid pettycashtransid, t.expenseamount, t.expensedate, IFNULL(d.expensesdescription, '') expensesdescription, IFNULL(c.clientname, '') clientname,
    IFNULL(om.ContainerNumber, '') containernumber
  FROM pettycashtransactions t
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN clients c ON c.ClientId = t.customerid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = t.oceanmasterid
  WHERE t.transactionid = ptransid AND (IFNULL(pcustomer, '') = '' OR c.clientname = pcustomer);
END //
DELIMITER ;
