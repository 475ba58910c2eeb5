DELIMITER $$
CREATE PROCEDURE addemployeeNew(IN pname VARCHAR(100), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(50), IN pTitle VARCHAR(50),
  IN pdeptid INT, IN plocationid INT, IN pLastname VARCHAR(100), IN pMiddleName VARCHAR(100), IN pPicture LONGBLOB, IN pMaritalStatus VARCHAR(30), IN pGender VARCHAR(20),
  IN pDOB DATE, IN pDOE DATE, IN pStaffTypeID INT, IN ppaygradeID INT, IN pStaffNo VARCHAR(50), IN pNextOfKin VARCHAR(150), IN pNextOfKinPhone VARCHAR(50),
  IN pCertificate VARCHAR(150), IN pStatus VARCHAR(30), IN pTIN VARCHAR(50), IN pPositionClassificationID INT, IN pDateOf1stAppoint DATE, IN pPositionOn1stAppointment VARCHAR(150),
  IN pDateOfCurrentAppointment DATE, IN pSignature LONGBLOB, IN pPhone1 VARCHAR(50), IN pHometown VARCHAR(100), IN pMaidenName VARCHAR(100), IN pNonResident TINYINT(1),
  IN pSecondaryJob TINYINT(1), IN pIDNo VARCHAR(50), IN pIDType VARCHAR(50), IN pSSNO VARCHAR(50), IN pResidentialAddress VARCHAR(255), IN pDigitalAddress VARCHAR(50))
BEGIN
  INSERT INTO employees (employeename, employeeaddress, employeecity, employeeemail, employeephone, employeetitle, deptid, locationid, employeelastname, employeemiddlename,
    Picture, MaritalStatus, Gender, employeeDOB, employeeDOE, StaffTypeID, paygradeid, StaffNo, NextOfKin, NextOfKinPhone, Certificate, status, TIN, ClassificationID,
    DateOf1stAppoint, PositionOn1stAppointment, DateOfCurrentAppointment, Signature, Phone1, Hometown, MaidenName, NonResident, SecondaryJob, IDNo, IDType, SSNO,
    ResidentialAddress, DigitalAddress)
  VALUES (IFNULL(pname, ''), IFNULL(paddress, ''), IFNULL(pcity, ''), IFNULL(pemail, ''), IFNULL(pphone, ''), IFNULL(pTitle, ''), IFNULL(pdeptid, 0), IFNULL(plocationid, 0),
    IFNULL(pLastname, ''), IFNULL(pMiddleName, ''), pPicture, IFNULL(pMaritalStatus, ''), IFNULL(pGender, ''), pDOB, pDOE, IFNULL(pStaffTypeID, 0), IFNULL(ppaygradeID, 0),
    IFNULL(pStaffNo, ''), IFNULL(pNextOfKin, ''), IFNULL(pNextOfKinPhone, ''), IFNULL(pCertificate, ''), IFNULL(pStatus, 'ACTIVE'), IFNULL(pTIN, ''),
    IFNULL(pPositionClassificationID, 0), pDateOf1stAppoint, IFNULL(pPositionOn1stAppointment, ''), pDateOfCurrentAppointment, pSignature, IFNULL(pPhone1, ''),
    IFNULL(pHometown, ''), IFNULL(pMaidenName, ''), IFNULL(pNonResident, 0), IFNULL(pSecondaryJob, 0), IFNULL(pIDNo, ''), IFNULL(pIDType, ''), IFNULL(pSSNO, ''),
    IFNULL(pResidentialAddress, ''), IFNULL(pDigitalAddress, ''));
  SELECT LAST_INSERT_ID() employeeid;
END$$
DELIMITER ;
