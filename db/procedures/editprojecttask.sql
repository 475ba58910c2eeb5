DELIMITER //
CREATE PROCEDURE editprojecttask(IN pprojectid INT, IN pcost DECIMAL(18,2), IN ptaskname VARCHAR(200), IN ptaskEnd DATETIME, IN pactualCost DECIMAL(18,2),
  IN phourlyRate DECIMAL(18,2), IN pduration DECIMAL(18,2), IN ptaskStart DATETIME, IN ppercentComplete DECIMAL(5,2), IN ptaskid INT, IN pAccountId INT,
  IN paccountItemId INT, IN pTaskType VARCHAR(100), IN pEmployeeId INT)
BEGIN
  -- the task changed; a team member chosen (or all the job's staff, -1) is added to those it is given to
  UPDATE projecttasks SET Norrarixid = IFNULL(pprojectid, Norrarixid), cost = IFNULL(pcost, 0), taskname = ptaskname, taskStart = ptaskStart, taskEnd = ptaskEnd,
    actualCost = IFNULL(pactualCost, 0), hourlyRate = IFNULL(phourlyRate, 0), duration = IFNULL(pduration, 0), percentComplete = IFNULL(ppercentComplete, 0),
    AccountId = IFNULL(pAccountId, 0), accountItemId = IFNULL(paccountItemId, 0), TaskType = IFNULL(pTaskType, '')
  WHERE taskid = ptaskid;
  INSERT INTO projecttaskteams (projecttaskid, employeeid)
  SELECT ptaskid, e.employeeid FROM employees e
  WHERE (e.employeeid = pEmployeeId OR pEmployeeId = -1 AND e.employeeid IN (SELECT employeeid FROM teammembers WHERE norrarixid = pprojectid AND shippingagentID = 0))
    AND NOT EXISTS (SELECT 1 FROM projecttaskteams x WHERE x.projecttaskid = ptaskid AND x.employeeid = e.employeeid);
END //
DELIMITER ;
