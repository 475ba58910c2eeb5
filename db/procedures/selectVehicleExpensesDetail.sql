DELIMITER //
-- Vehicle Sales / Expenses, expense details: each expense of the period charged to a truck, with its charge, BL, route, client
-- and what was written of it; pRefNo (a BL) and pVehicleNo (a truck) narrow it when given.
CREATE PROCEDURE selectVehicleExpensesDetail(IN pdate1 DATE, IN pdate2 DATE, IN pRefNo VARCHAR(100), IN pVehicleNo VARCHAR(50))
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, e.carnumber, e.expensedate, e.expenseamount, IFNULL(ch.chargename, '') ExpenseDescription,
    e.BillofLading BillOfLading, IFNULL(o.transportdestination, '') Origin, IFNULL(d.transportdestination, '') Destination,
    IF(e.DescribeExpense <> '', e.DescribeExpense, e.ContainerNumber) Description
  FROM expensestransactions e
    LEFT JOIN clients c ON c.ClientId = IF(e.TransCustomerid <> 0, e.TransCustomerid, e.customerid)
    LEFT JOIN charges ch ON ch.chargeid = e.chargeid
    LEFT JOIN transportdestination d ON d.transportdestinationID = e.destinationID
    LEFT JOIN transportdestination o ON o.transportdestinationID = e.OriginID
  WHERE e.carnumber <> '' AND DATE(e.expensedate) BETWEEN pdate1 AND pdate2 AND (IFNULL(pRefNo, '') = '' OR e.BillofLading = pRefNo)
    AND (IFNULL(pVehicleNo, '') = '' OR e.carnumber = pVehicleNo)
  ORDER BY e.carnumber, e.expensedate, e.expensestransid;
END //
DELIMITER ;
