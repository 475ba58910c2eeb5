DELIMITER $$
CREATE PROCEDURE editemployeeNew(IN pemployeeid INT, IN pname VARCHAR(100), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(50), IN pTitle VARCHAR(50),
  IN pdeptid INT, IN plocationid INT, IN pLastname VARCHAR(100), IN pMiddleName VARCHAR(100), IN pMaritalStatus VARCHAR(30), IN pPicture LONGBLOB, IN pGender VARCHAR(20),
  IN pDOB DATE, IN pDOE DATE, IN pStaffTypeID INT, IN pStaffNo VARCHAR(50), IN pNextOfKin VARCHAR(150), IN pNextOfKinPhone VARCHAR(50), IN ppaygradeID INT,
  IN pStatus VARCHAR(30), IN pTIN VARCHAR(50), IN pCertificate VARCHAR(150), IN pTerminationreasonID INT, IN pTerminationDate DATE, IN pPositionClassificationID INT,
  IN pDateOf1stAppoint DATE, IN pPositionOn1stAppointment VARCHAR(150), IN pDateOfCurrentAppointment DATE, IN pSignature LONGBLOB, IN pPhone1 VARCHAR(50),
  IN pHometown VARCHAR(100), IN pMaidenName VARCHAR(100), IN pNonResident TINYINT(1), IN pSecondaryJob TINYINT(1), IN pIDNo VARCHAR(50), IN pIDType VARCHAR(50),
  IN pSSNO VARCHAR(50), IN pResidentialAddress VARCHAR(255), IN pDigitalAddress VARCHAR(50))
BEGIN
  UPDATE employees SET employeename = IFNULL(pname, ''), employeeaddress = IFNULL(paddress, ''), employeecity = IFNULL(pcity, ''), employeeemail = IFNULL(pemail, ''),
    employeephone = IFNULL(pphone, ''), employeetitle = IFNULL(pTitle, ''), deptid = IFNULL(pdeptid, 0), locationid = IFNULL(plocationid, 0),
    employeelastname = IFNULL(pLastname, ''), employeemiddlename = IFNULL(pMiddleName, ''), MaritalStatus = IFNULL(pMaritalStatus, ''), Picture = pPicture,
    Gender = IFNULL(pGender, ''), employeeDOB = pDOB, employeeDOE = pDOE, StaffTypeID = IFNULL(pStaffTypeID, 0), StaffNo = IFNULL(pStaffNo, ''),
    NextOfKin = IFNULL(pNextOfKin, ''), NextOfKinPhone = IFNULL(pNextOfKinPhone, ''), paygradeid = IFNULL(ppaygradeID, 0), status = IFNULL(pStatus, 'ACTIVE'),
    TIN = IFNULL(pTIN, ''), Certificate = IFNULL(pCertificate, ''), TerminationReasonID = IFNULL(pTerminationreasonID, 0), TerminationDate = pTerminationDate,
    ClassificationID = IFNULL(pPositionClassificationID, 0), DateOf1stAppoint = pDateOf1stAppoint, PositionOn1stAppointment = IFNULL(pPositionOn1stAppointment, ''),
    DateOfCurrentAppointment = pDateOfCurrentAppointment, Signature = pSignature, Phone1 = IFNULL(pPhone1, ''), Hometown = IFNULL(pHometown, ''),
    MaidenName = IFNULL(pMaidenName, ''), NonResident = IFNULL(pNonResident, 0), SecondaryJob = IFNULL(pSecondaryJob, 0), IDNo = IFNULL(pIDNo, ''),
    IDType = IFNULL(pIDType, ''), SSNO = IFNULL(pSSNO, ''), ResidentialAddress = IFNULL(pResidentialAddress, ''), DigitalAddress = IFNULL(pDigitalAddress, '')
  WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
