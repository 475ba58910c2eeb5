DELIMITER //
CREATE PROCEDURE selectNorrarixTeamMembers(IN pNorrarixID INT)
BEGIN
  -- the staff on a job's team (selectTeambynorrarixid), whom its tasks can be given to
  SELECT DISTINCT e.employeeid employeeId, e.employeename, e.employeelastname employeeLastname
  FROM teammembers t INNER JOIN employees e ON e.employeeid = t.employeeid
  WHERE t.norrarixid = pNorrarixID AND t.shippingagentID = 0
  ORDER BY e.employeename, e.employeelastname;
END //
DELIMITER ;
