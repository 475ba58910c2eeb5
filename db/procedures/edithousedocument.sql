DELIMITER //
CREATE PROCEDURE edithousedocument(IN pdocid INT, IN phousedocname VARCHAR(200), IN phousedoctype VARCHAR(100), IN phousedocimage LONGBLOB, IN phouseid INT, IN phousedocdate DATE, IN puserid INT, IN phousedocdescription VARCHAR(500), IN phousedocnumber VARCHAR(100))
BEGIN
  UPDATE documentshouse SET housedocname = IFNULL(phousedocname, ''), housedoctype = IFNULL(phousedoctype, ''), housedocimage = phousedocimage,
    houseid = phouseid, housedocdate = phousedocdate, userid = puserid, housedocdescription = IFNULL(phousedocdescription, ''), housedocnumber = IFNULL(phousedocnumber, '')
  WHERE housedocid = pdocid;
END //
DELIMITER ;
