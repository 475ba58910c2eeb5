DELIMITER //
-- Vehicle Sales / Expenses, expenses by customer: each expense of the period charged to a truck (Container / Yard Expenses and
-- the other expense screens that name a truck) with the client of its job; pRefNo (a BL) and pVehicleNo (a truck) narrow it
-- when given.
CREATE PROCEDURE selectCarNumberExpenses(IN pdate1 DATE, IN pdate2 DATE, IN pRefNo VARCHAR(100), IN pVehicleNo VARCHAR(50))
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, e.carnumber, e.expensedate, e.expenseamount
  FROM expensestransactions e
    LEFT JOIN clients c ON c.ClientId = IF(e.TransCustomerid <> 0, e.TransCustomerid, e.customerid)
  WHERE e.carnumber <> '' AND DATE(e.expensedate) BETWEEN pdate1 AND pdate2 AND (IFNULL(pRefNo, '') = '' OR e.BillofLading = pRefNo)
    AND (IFNULL(pVehicleNo, '') = '' OR e.carnumber = pVehicleNo)
  ORDER BY e.carnumber, e.expensedate, e.expensestransid;
END //
DELIMITER ;
