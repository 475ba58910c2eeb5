DELIMITER //
CREATE PROCEDURE trackingselectReleaseExam()
BEGIN
  SELECT n.norrarixid, n.oceanmasterid, IFNULL(c.clientname, '') clientname, om.BillOfLading billoflading, om.ContainerNumber containernumber, n.HouseBillOfLading housebilloflading,
    tc.compliancedate, tc.complianceofficer, tc.examinationofficer, tc.scan, re.ShippinglineReleaseDate, re.TerminalReleaseDate, re.ExamStartdate, re.ExamEnddate, re.RelNotes
  FROM norrarix n INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingrelexam re ON re.norrarixid = n.norrarixid LEFT JOIN trackingcompliance tc ON tc.norrarixid = n.norrarixid
  WHERE re.ExamEnd = 0
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
