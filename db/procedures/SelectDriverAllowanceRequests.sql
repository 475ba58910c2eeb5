DELIMITER //
-- Driver Allowance: the interchanges of the period a driver's allowance is asked for, with what was paid on their
-- containers so far.
CREATE PROCEDURE SelectDriverAllowanceRequests(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT iw.DriverName employeename, iw.Destination destination, iw.interchange Interchange, IFNULL(SUM(x.expenseamount), 0) expenseamount, iw.TruckNumber carnumber,
    iw.Containers containernumber, CONCAT(iw.T20FT, ' x 20FT, ', iw.F40FT, ' x 40FT') containertype, IFNULL(c.clientname, '') clientname, iw.interchangeDate expensedate
  FROM interchangewaybills iw
    LEFT JOIN norrarix n ON n.norrarixid = iw.norrarixID
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN expensestransactions x ON x.recipientid > 0 AND x.ContainerNumber <> '' AND iw.Containers LIKE CONCAT('%', x.ContainerNumber, '%')
  WHERE iw.interchangeDate BETWEEN pdatefrom AND pdateto
  GROUP BY iw.InterChangeWaybillId
  ORDER BY iw.interchangeDate, iw.InterChangeWaybillId;
END //
DELIMITER ;
