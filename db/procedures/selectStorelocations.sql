DELIMITER //
CREATE PROCEDURE selectStorelocations()
BEGIN
  SELECT locationid, locationname, OutStation, Store FROM payrolllocations WHERE Store = 1 ORDER BY locationname;
END //
DELIMITER ;
