DELIMITER //
CREATE PROCEDURE trackingselectcompliance()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber, n.HouseBillOfLading housebilloflading,
    tc.compliancedate, tc.complianceofficer, tc.examinationofficer, tc.scan
  FROM norrarix n INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingcompliance tc ON tc.norrarixid = n.norrarixid
  WHERE tc.compliancedate IS NOT NULL
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
