DELIMITER //
CREATE PROCEDURE selectpackagesexported(IN ppackageid INT)
BEGIN
  SELECT exportid, packageid, quantity, declarationnumber, IFNULL(declarationdate, DATE(stamp)) declarationdate, userid, destination
  FROM pkgexports WHERE packageid = ppackageid ORDER BY exportid;
END //
DELIMITER ;
