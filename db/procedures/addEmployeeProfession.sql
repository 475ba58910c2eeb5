DELIMITER $$
CREATE PROCEDURE addEmployeeProfession(IN pemployeeid INT, IN pInstitution VARCHAR(200), IN phigherDateFrom DATE, IN phigherDateTo DATE, IN phigherQualification VARCHAR(200), IN phigherPIN VARCHAR(100), IN pQualificationID INT)
BEGIN
  IF IFNULL(pQualificationID, 0) > 0 AND EXISTS (SELECT 1 FROM employeeprofessions WHERE QualificationID = pQualificationID) THEN
    UPDATE employeeprofessions SET Institution = IFNULL(pInstitution, ''), QualificationDateFrom = phigherDateFrom, QualificationDate = phigherDateTo,
      Qualification = IFNULL(phigherQualification, ''), QualificationPIN = IFNULL(phigherPIN, '')
    WHERE QualificationID = pQualificationID;
  ELSE
    INSERT INTO employeeprofessions (employeeid, Institution, QualificationDateFrom, QualificationDate, Qualification, QualificationPIN)
    VALUES (pemployeeid, IFNULL(pInstitution, ''), phigherDateFrom, phigherDateTo, IFNULL(phigherQualification, ''), IFNULL(phigherPIN, ''));
  END IF;
END$$
DELIMITER ;
