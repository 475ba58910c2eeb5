DELIMITER //
CREATE PROCEDURE selectemployeetitle(IN pname VARCHAR(200))
BEGIN
  SELECT e.employeename, e.employeetitle, e.Phone1, e.employeeemail
  FROM users u INNER JOIN employees e ON e.employeeid = u.employeeid
  WHERE u.fullname = pname;
END //
DELIMITER ;
