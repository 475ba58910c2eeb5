DELIMITER //
-- Driver Allowance: each driver's and truck's interchanges of the period and the allowances paid on them.
CREATE PROCEDURE SelectDriverAllowanceInterchangaeSummary(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT COUNT(*) Interchanges, iw.TruckNumber CarNumber, IFNULL(SUM(p.paid), 0) ExpenseAmount, iw.DriverName EmployeeName
  FROM interchangewaybills iw
    LEFT JOIN (SELECT iw2.InterChangeWaybillId, SUM(x.expenseamount) paid FROM interchangewaybills iw2
      JOIN expensestransactions x ON x.recipientid > 0 AND x.ContainerNumber <> '' AND iw2.Containers LIKE CONCAT('%', x.ContainerNumber, '%')
      GROUP BY iw2.InterChangeWaybillId) p ON p.InterChangeWaybillId = iw.InterChangeWaybillId
  WHERE iw.interchangeDate BETWEEN pdatefrom AND pdateto
  GROUP BY iw.TruckNumber, iw.DriverName
  ORDER BY iw.DriverName, iw.TruckNumber;
END //
DELIMITER ;
