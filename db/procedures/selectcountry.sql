DELIMITER //
CREATE PROCEDURE selectcountry()
BEGIN
  SELECT countryid, countryname AS name, countrycode AS code FROM countries ORDER BY countryname;
END //
DELIMITER ;
