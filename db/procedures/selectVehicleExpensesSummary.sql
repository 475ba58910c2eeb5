DELIMITER //
-- Vehicle Sales / Expenses, expense summary: what each truck spent in the period on each charge; pRefNo (a BL) and pVehicleNo
-- (a truck) narrow it when given.
CREATE PROCEDURE selectVehicleExpensesSummary(IN pdate1 DATE, IN pdate2 DATE, IN pRefNo VARCHAR(100), IN pVehicleNo VARCHAR(50))
BEGIN
  SELECT IFNULL(ch.chargename, '') expensedescription, SUM(e.expenseamount) expenseamount, e.carnumber
  FROM expensestransactions e LEFT JOIN charges ch ON ch.chargeid = e.chargeid
  WHERE e.carnumber <> '' AND DATE(e.expensedate) BETWEEN pdate1 AND pdate2 AND (IFNULL(pRefNo, '') = '' OR e.BillofLading = pRefNo)
    AND (IFNULL(pVehicleNo, '') = '' OR e.carnumber = pVehicleNo)
  GROUP BY e.carnumber, ch.chargename
  ORDER BY e.carnumber, ch.chargename;
END //
DELIMITER ;
