DELIMITER $$
CREATE PROCEDURE editemployee(IN pemployeeid INT, IN pname VARCHAR(100), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(50), IN pTitle VARCHAR(50),
  IN pdeptid INT, IN plocationid INT, IN pLastname VARCHAR(100), IN pMiddleName VARCHAR(100), IN pMaritalStatus VARCHAR(30), IN pPicture LONGBLOB, IN pGender VARCHAR(20),
  IN pDOB DATE, IN pDOE DATE, IN pStaffTypeID INT, IN pStaffNo VARCHAR(50), IN pNextOfKin VARCHAR(150), IN pNextOfKinPhone VARCHAR(50), IN ppaygradeID INT,
  IN pStatus VARCHAR(30), IN pTIN VARCHAR(50), IN pCertificate VARCHAR(150), IN pTerminationreasonID INT, IN pTerminationDate DATE, IN pPositionClassificationID INT,
  IN pNonResident TINYINT(1), IN pSecondaryJob TINYINT(1))
BEGIN
  UPDATE employees SET employeename = IFNULL(pname, ''), employeeaddress = IFNULL(paddress, ''), employeecity = IFNULL(pcity, ''), employeeemail = IFNULL(pemail, ''),
    employeephone = IFNULL(pphone, ''), employeetitle = IFNULL(pTitle, ''), deptid = IFNULL(pdeptid, 0), locationid = IFNULL(plocationid, 0),
    employeelastname = IFNULL(pLastname, ''), employeemiddlename = IFNULL(pMiddleName, ''), MaritalStatus = IFNULL(pMaritalStatus, ''), Picture = pPicture,
    Gender = IFNULL(pGender, ''), employeeDOB = pDOB, employeeDOE = pDOE, StaffTypeID = IFNULL(pStaffTypeID, 0), StaffNo = IFNULL(pStaffNo, ''),
    NextOfKin = IFNULL(pNextOfKin, ''), NextOfKinPhone = IFNULL(pNextOfKinPhone, ''), paygradeid = IFNULL(ppaygradeID, 0), status = IFNULL(pStatus, 'ACTIVE'),
    TIN = IFNULL(pTIN, ''), Certificate = IFNULL(pCertificate, ''), TerminationReasonID = IFNULL(pTerminationreasonID, 0), TerminationDate = pTerminationDate,
    ClassificationID = IFNULL(pPositionClassificationID, 0), NonResident = IFNULL(pNonResident, 0), SecondaryJob = IFNULL(pSecondaryJob, 0)
  WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
