DELIMITER //
CREATE PROCEDURE deleteorderType(IN porderTypeid INT)
BEGIN
  DELETE FROM orderTypes WHERE orderTypeid = porderTypeid;
END
 //
DELIMITER ;
