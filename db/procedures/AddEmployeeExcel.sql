DELIMITER $$
CREATE PROCEDURE AddEmployeeExcel(IN pname VARCHAR(100), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(50), IN pTitle VARCHAR(50), IN pDepartment VARCHAR(100), IN plocation VARCHAR(100), IN pLastname VARCHAR(100), IN pMiddleName VARCHAR(100), IN pMaritalStatus VARCHAR(30), IN pGender VARCHAR(20), IN pDOB DATE, IN pDOE DATE, IN pStaffType VARCHAR(100), IN pStaffNo VARCHAR(50), IN pNextOfKin VARCHAR(150), IN pNextOfKinPhone VARCHAR(50), IN pStatus VARCHAR(30), IN pBankName VARCHAR(150), IN pBANKACCOUNTS VARCHAR(50), IN pSSFNUMBER VARCHAR(50), IN pQualification VARCHAR(200), IN pEMPLOYMENTCLASSIFICATION VARCHAR(150))
BEGIN
  DECLARE vEmp INT;
  INSERT INTO employees (employeename, employeeaddress, employeecity, employeeemail, employeephone, employeetitle, deptid, locationid, employeelastname, employeemiddlename,
    MaritalStatus, Gender, employeeDOB, employeeDOE, StaffTypeID, StaffNo, NextOfKin, NextOfKinPhone, status, Certificate, ClassificationID)
  VALUES (UPPER(IFNULL(pname, '')), UPPER(IFNULL(paddress, '')), UPPER(IFNULL(pcity, '')), IFNULL(pemail, ''), IFNULL(pphone, ''), IFNULL(pTitle, ''),
    IFNULL((SELECT MIN(deptid) FROM payrolldepts WHERE deptname = pDepartment), 0), IFNULL((SELECT MIN(locationid) FROM payrolllocations WHERE locationname = plocation), 0),
    IFNULL(pLastname, ''), IFNULL(pMiddleName, ''), IFNULL(pMaritalStatus, ''), IFNULL(pGender, ''), pDOB, pDOE,
    IFNULL((SELECT MIN(employeeStaffTypeid) FROM employeestafftypes WHERE employeeStaffType = pStaffType), 0), IFNULL(pStaffNo, ''), IFNULL(pNextOfKin, ''),
    IFNULL(pNextOfKinPhone, ''), IFNULL(pStatus, 'ACTIVE'), IFNULL(pQualification, ''),
    IFNULL((SELECT MIN(positionclassificationid) FROM employeepositionclassifications WHERE positionclassificationname = pEMPLOYMENTCLASSIFICATION), 0));
  SET vEmp = LAST_INSERT_ID();
  INSERT INTO payrollbasicsalary (employeeid, ssfno, accountno, bankid)
  VALUES (vEmp, IFNULL(pSSFNUMBER, ''), IFNULL(pBANKACCOUNTS, ''), IFNULL((SELECT MIN(empbankid) FROM payrollempbanks WHERE empbankname = pBankName), 0));
END$$
DELIMITER ;
