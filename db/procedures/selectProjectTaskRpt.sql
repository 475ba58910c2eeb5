DELIMITER //
CREATE PROCEDURE selectProjectTaskRpt(IN pNorrarixID INT)
BEGIN
  -- every task of one job, done or not, a row per staff member it is given to
  SELECT t.taskname taskName, IFNULL(m.ContainerNumber, '') ContainerNumber, CAST(t.taskid AS CHAR) serialNumber, t.TaskType Remarks, '' Location,
    IFNULL(n.JobDescription, '') JobDescription, CAST(t.percentComplete AS CHAR) percentComplete, t.taskEnd, t.taskStart,
    IFNULL(n.HouseBillOfLading, '') Housebilloflading, IFNULL(c.clientname, '') clientName, IFNULL(e.employeename, '') employeeName,
    IFNULL(e.employeelastname, '') employeeLastName
  FROM projecttasks t
    LEFT JOIN norrarix n ON n.norrarixid = t.Norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN projecttaskteams tt ON tt.projecttaskid = t.taskid
    LEFT JOIN employees e ON e.employeeid = tt.employeeid
  WHERE t.Norrarixid = pNorrarixID
  ORDER BY t.taskStart, t.taskid;
END //
DELIMITER ;
