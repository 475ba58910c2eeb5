DELIMITER //
-- The Saturday jobs still to come (their Saturday not past) whose house is not delivered yet, with the client, BL,
-- examination status (else the house's tracking status), officer (the examination's, else the house's), discharge
-- terminal, shipping line and containers.
CREATE PROCEDURE selectAllPendingSaturdayJobs()
BEGIN
  SELECT IFNULL(c.clientname, '') ClientName, m.BillOfLading, IF(IFNULL(x.ExaminationStatus, '') <> '', x.ExaminationStatus, n.trackingstatus) TrackingStatus,
    IFNULL(CONCAT(e.employeename, ' ', e.employeelastname), '') StaffName, IFNULL(t.terminalname, '') Terminal, IFNULL(s.shippinglinename, '') Shippinglinename,
    j.SaturdayDate, n.JobDescription Description, m.T20FT, m.F40FT, m.CarLCL CAR_LCL, m.JobType
  FROM saturdayjobs j
    INNER JOIN norrarix n ON n.norrarixid = j.norrarixid
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN employees e ON e.employeeid = IF(IFNULL(x.EmployeeID, 0) > 0, x.EmployeeID, n.employeeid)
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN shippinglines s ON s.shippinglineid = m.ShippingLineId
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE j.SaturdayDate >= CURDATE() AND IFNULL(r.delivered, 0) = 0
  ORDER BY j.SaturdayDate, ClientName, m.BillOfLading;
END //
DELIMITER ;
