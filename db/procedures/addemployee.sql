DELIMITER $$
CREATE PROCEDURE addemployee(IN pname VARCHAR(100), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(50), IN pTitle VARCHAR(50),
  IN pdeptid INT, IN plocationid INT, IN pLastname VARCHAR(100), IN pMiddleName VARCHAR(100), IN pPicture LONGBLOB, IN pMaritalStatus VARCHAR(30), IN pGender VARCHAR(20),
  IN pDOB DATE, IN pDOE DATE, IN pStaffTypeID INT, IN ppaygradeID INT, IN pStaffNo VARCHAR(50), IN pNextOfKin VARCHAR(150), IN pNextOfKinPhone VARCHAR(50),
  IN pCertificate VARCHAR(150), IN pStatus VARCHAR(30), IN pTIN VARCHAR(50), IN pPositionClassificationID INT, IN pNonResident TINYINT(1), IN pSecondaryJob TINYINT(1))
BEGIN
  INSERT INTO employees (employeename, employeeaddress, employeecity, employeeemail, employeephone, employeetitle, deptid, locationid, employeelastname, employeemiddlename,
    Picture, MaritalStatus, Gender, employeeDOB, employeeDOE, StaffTypeID, paygradeid, StaffNo, NextOfKin, NextOfKinPhone, Certificate, status, TIN, ClassificationID,
    NonResident, SecondaryJob)
  VALUES (IFNULL(pname, ''), IFNULL(paddress, ''), IFNULL(pcity, ''), IFNULL(pemail, ''), IFNULL(pphone, ''), IFNULL(pTitle, ''), IFNULL(pdeptid, 0), IFNULL(plocationid, 0),
    IFNULL(pLastname, ''), IFNULL(pMiddleName, ''), pPicture, IFNULL(pMaritalStatus, ''), IFNULL(pGender, ''), pDOB, pDOE, IFNULL(pStaffTypeID, 0), IFNULL(ppaygradeID, 0),
    IFNULL(pStaffNo, ''), IFNULL(pNextOfKin, ''), IFNULL(pNextOfKinPhone, ''), IFNULL(pCertificate, ''), IFNULL(pStatus, 'ACTIVE'), IFNULL(pTIN, ''),
    IFNULL(pPositionClassificationID, 0), IFNULL(pNonResident, 0), IFNULL(pSecondaryJob, 0));
  SELECT LAST_INSERT_ID() employeeid;
END$$
DELIMITER ;
