DELIMITER //
CREATE PROCEDURE addprojectTask(IN pNorrarixid INT, IN pcost DECIMAL(18,2), IN ptaskname VARCHAR(200), IN ptaskEnd DATETIME, IN pactualCost DECIMAL(18,2),
  IN phourlyRate DECIMAL(18,2), IN pduration DECIMAL(18,2), IN ptaskStart DATETIME, IN ppercentComplete DECIMAL(5,2), IN pAccountId INT, IN paccountItemId INT,
  IN pTaskType VARCHAR(100), IN pEmployeeId INT)
BEGIN
  -- A job's task, given to the team member chosen (pEmployeeId), or to all the job's staff when -1 (Add to all).
  DECLARE vTask INT;
  INSERT INTO projecttasks (Norrarixid, cost, taskname, taskStart, taskEnd, actualCost, hourlyRate, duration, percentComplete, AccountId, accountItemId, TaskType)
  VALUES (IFNULL(pNorrarixid, 0), IFNULL(pcost, 0), ptaskname, ptaskStart, ptaskEnd, IFNULL(pactualCost, 0), IFNULL(phourlyRate, 0), IFNULL(pduration, 0),
    IFNULL(ppercentComplete, 0), IFNULL(pAccountId, 0), IFNULL(paccountItemId, 0), IFNULL(pTaskType, ''));
  SET vTask = LAST_INSERT_ID();
  INSERT INTO projecttaskteams (projecttaskid, employeeid)
  SELECT vTask, pEmployeeId FROM DUAL WHERE IFNULL(pEmployeeId, 0) > 0
  UNION SELECT DISTINCT vTask, t.employeeid FROM teammembers t WHERE pEmployeeId = -1 AND t.norrarixid = pNorrarixid AND t.shippingagentID = 0;
END //
DELIMITER ;
