DELIMITER //
-- The petty cash transport expenses of the period, each with who took it, the driver, vehicle and destination.
CREATE PROCEDURE selectTransportExpensesDetails(IN pdate DATE, IN pdate1 DATE)
BEGIN
  SELECT TRIM(CONCAT(IFNULL(e.employeename, ''), ' ', IFNULL(e.employeelastname, ''))) Recipient, IFNULL(pd.expensesdescription, t.Description) expensesdescription,
    t.Driver driver, t.expenseamount amount, t.carnumber, IFNULL(d.transportdestination, '') Destination
  FROM pettycashtransactions t LEFT JOIN pettycashexpensesdescriptions pd ON pd.expensesdescriptionId = t.descriptionid
    LEFT JOIN employees e ON e.employeeid = t.recipientid LEFT JOIN transportdestination d ON d.transportdestinationID = t.destinationID
  WHERE DATE(t.expensedate) BETWEEN pdate AND pdate1 AND t.transtype = 'Transport' ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
