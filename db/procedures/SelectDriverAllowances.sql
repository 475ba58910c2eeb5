DELIMITER //
-- Driver Allowance: the container expenses (Container / Yard Expenses) paid to a staff member in the period, with the
-- interchange and truck that carried the container.
CREATE PROCEDURE SelectDriverAllowances(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT CONCAT(IFNULL(e.employeename, ''), ' ', IFNULL(e.employeelastname, '')) employeename, IFNULL(iw.Destination, '') destination, IFNULL(iw.interchange, '') Interchange,
    x.expenseamount, IF(x.carnumber = '', IFNULL(iw.TruckNumber, ''), x.carnumber) carnumber, x.ContainerNumber containernumber, IFNULL(sc.containertype, '') containertype,
    IFNULL(c.clientname, '') clientname, x.expensedate
  FROM expensestransactions x
    LEFT JOIN employees e ON e.employeeid = x.recipientid
    LEFT JOIN interchangewaybills iw ON iw.InterChangeWaybillId = (SELECT MAX(InterChangeWaybillId) FROM interchangewaybills
      WHERE x.ContainerNumber <> '' AND Containers LIKE CONCAT('%', x.ContainerNumber, '%'))
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = (SELECT MAX(shipmentcontainerid) FROM shipmentcontainers WHERE containerNumber = x.ContainerNumber AND x.ContainerNumber <> '')
    LEFT JOIN clients c ON c.ClientId = IF(x.TransCustomerid > 0, x.TransCustomerid, x.customerid)
  WHERE x.recipientid > 0 AND x.ContainerNumber <> '' AND DATE(x.expensedate) BETWEEN pdatefrom AND pdateto
  ORDER BY x.expensedate, x.expensestransid;
END //
DELIMITER ;
