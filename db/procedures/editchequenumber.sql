DELIMITER //
CREATE PROCEDURE editchequenumber(IN pNumber VARCHAR(50), IN pBank VARCHAR(150), IN pNorrarixid INT)
BEGIN
  UPDATE chequenumbers SET Bank = pBank WHERE Number = pNumber AND norrarixid = pNorrarixid;
END //
DELIMITER ;
