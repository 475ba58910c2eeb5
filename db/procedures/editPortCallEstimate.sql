DELIMITER //
CREATE PROCEDURE editPortCallEstimate(IN ppackageid INT, IN pestimateid INT, IN pShortages INT)
BEGIN
  UPDATE portcallpackages SET EstimateID = pestimateid, Shortages = pShortages WHERE packageid = ppackageid;
END //
DELIMITER ;
