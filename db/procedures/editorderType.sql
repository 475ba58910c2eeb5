DELIMITER //
CREATE PROCEDURE editorderType(IN porderTypeid INT, IN porderTypename VARCHAR(100))
BEGIN
  UPDATE orderTypes SET orderTypename = porderTypename WHERE orderTypeid = porderTypeid;
END
 //
DELIMITER ;
