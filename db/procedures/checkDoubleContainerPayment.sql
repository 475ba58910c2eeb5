DELIMITER //
-- The expenses already paid on a container, to warn of paying twice.
CREATE PROCEDURE checkDoubleContainerPayment(IN pLogID INT, IN pContNo VARCHAR(50))
BEGIN
  SELECT x.expensestransid, x.chargeid, x.expenseamount, x.expenseuserid, x.expensedate, x.recipientid employeeid,
    CONCAT(IFNULL(e.employeename, ''), ' ', IFNULL(e.employeelastname, '')) employeename
  FROM expensestransactions x LEFT JOIN employees e ON e.employeeid = x.recipientid
  WHERE x.ContainerNumber = pContNo AND pContNo <> ''
  ORDER BY x.expensestransid;
END //
DELIMITER ;
