DELIMITER //
-- The petty cash paid out in the period for transport (a truck and its driver picked on the Petty Cash screen), one row
-- a payment.
CREATE PROCEDURE selectdriverdailysummarydetails(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT IFNULL(CONCAT_WS(' ', e.employeename, e.employeelastname), '') Recipient, IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) expensesdescription,
    IF(t.Driver <> '', t.Driver, IFNULL(CONCAT_WS(' ', dr.employeename, dr.employeelastname), '')) driver, t.expenseamount amount, t.carnumber,
    IFNULL(td.transportdestination, '') Destination
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN employees e ON e.employeeid = t.recipientid
    LEFT JOIN employees dr ON dr.employeeid = t.employeeid
    LEFT JOIN transportdestination td ON td.transportdestinationID = t.destinationID
  WHERE DATE(t.expensedate) BETWEEN pdate AND pdate1 AND t.carnumber <> ''
  ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
