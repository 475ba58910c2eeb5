DELIMITER $$
CREATE PROCEDURE SelectEmployeeEmploymentHistory(IN pEmployeeId INT)
BEGIN
  SELECT t.PositionTrackId, t.EmployeeId, t.StaffTypeId, IFNULL(st.employeeStaffType, '') employeeStaffType, t.EmployeePosition,
    IFNULL(t.PositionStartDate, DATE '0001-01-01') PositionStartDate, IFNULL(t.PositionEndDate, DATE '0001-01-01') PositionEndDate, t.ClassificationId,
    IFNULL(pc.positionclassificationname, '') positionclassificationName, t.StaffId
  FROM employeepositiontracking t
    LEFT JOIN employeestafftypes st ON st.employeeStaffTypeid = t.StaffTypeId
    LEFT JOIN employeepositionclassifications pc ON pc.positionclassificationid = t.ClassificationId
  WHERE t.EmployeeId = pEmployeeId ORDER BY t.PositionStartDate;
END$$
DELIMITER ;
