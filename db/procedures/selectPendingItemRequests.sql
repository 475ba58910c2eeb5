DELIMITER //
CREATE PROCEDURE selectPendingItemRequests()
BEGIN
  SELECT r.ItemRequestid, r.ItemRequestNumber, IFNULL(r.ItemRequestDate, r.stamp) ItemRequestDate, r.Requestdescription, r.ItemRequestStatus,
    IFNULL(r.StatusDate, r.stamp) StatusDate, r.StationID, IFNULL(l.locationname, '') Locationname, IFNULL(d.deptname, '') deptname,
    r.EmployeeID reqEmployeeID, IFNULL(e.employeename, '') reqEmployeename, IFNULL(e.employeelastname, '') reqEmployeeLastName
  FROM itemrequests r
    LEFT JOIN payrolllocations l ON l.locationid = r.StationID
    LEFT JOIN payrolldepts d ON d.deptid = r.deptID
    LEFT JOIN employees e ON e.employeeid = r.EmployeeID
  WHERE r.ItemRequestStatus <> 'SUPPLIED'
  ORDER BY r.ItemRequestDate, r.ItemRequestid;
END //
DELIMITER ;
