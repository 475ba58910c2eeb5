DELIMITER //
-- Stores a document of a house and returns the new row.
CREATE PROCEDURE addhousedocument(IN phousedocname VARCHAR(200), IN phousedoctype VARCHAR(100), IN phousedocimage LONGBLOB, IN phouseid INT, IN phousedocdate DATE, IN puserid INT, IN phousedocdescription VARCHAR(500), IN phousedocnumber VARCHAR(100), IN pDocFileExtension VARCHAR(20))
BEGIN
  INSERT INTO documentshouse (houseid, housedocname, housedoctype, housedocimage, housedocdate, userid, housedocdescription, housedocnumber, DocFileExtension)
  VALUES (phouseid, IFNULL(phousedocname, ''), IFNULL(phousedoctype, ''), phousedocimage, phousedocdate, puserid, IFNULL(phousedocdescription, ''), IFNULL(phousedocnumber, ''), IFNULL(pDocFileExtension, ''));
  SELECT housedocid, housedoctype, housedocname, housedocimage, houseid norrarixid, housedocdate, userid, housedocstamp
  FROM documentshouse WHERE housedocid = LAST_INSERT_ID();
END //
DELIMITER ;
