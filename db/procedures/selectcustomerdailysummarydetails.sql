DELIMITER //
-- The petty cash paid out in the period on a customer's shipment (a house BL picked on the Petty Cash screen), one row
-- a payment. (The petty cash book and P.Cash Credit Trans. pass pdate only; their calls of it are not on a path a user
-- reaches.)
CREATE PROCEDURE selectcustomerdailysummarydetails(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT IFNULL(CONCAT_WS(' ', e.employeename, e.employeelastname), '') Recipient, IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) expensesdescription,
    IFNULL(c.clientname, '') customer, t.ContainerNumber, t.expenseamount Amount, IFNULL(n.HouseBillOfLading, t.BillofLading) BillofLading
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN employees e ON e.employeeid = t.recipientid
    LEFT JOIN clients c ON c.ClientId = t.customerid
    LEFT JOIN norrarix n ON n.norrarixid = t.houseid AND t.houseid <> 0
  WHERE DATE(t.expensedate) BETWEEN pdate AND IFNULL(pdate1, pdate) AND t.customerid <> 0
  ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
