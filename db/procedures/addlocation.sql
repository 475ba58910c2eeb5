DELIMITER //
CREATE PROCEDURE addlocation(IN plocationname VARCHAR(100), IN pOutStation TINYINT, IN pStore TINYINT)
BEGIN
  -- a location (station or store) that selectlocation and selectStorelocations list
  INSERT INTO payrolllocations (locationname, OutStation, Store) VALUES (plocationname, IFNULL(pOutStation, 0), IFNULL(pStore, 0));
END //
DELIMITER ;
