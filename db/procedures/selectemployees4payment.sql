DELIMITER $$
CREATE PROCEDURE selectemployees4payment()
BEGIN
  SELECT e.employeeid empid, CONCAT_WS(' ', e.employeename, NULLIF(e.employeemiddlename, ''), NULLIF(e.employeelastname, '')) employeename
  FROM employees e WHERE e.status <> 'INACTIVE' ORDER BY e.employeename, e.employeelastname;
END$$
DELIMITER ;
