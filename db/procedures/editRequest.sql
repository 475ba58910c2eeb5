DELIMITER //
CREATE PROCEDURE editRequest(IN pItemRequestid INT, IN pStationID INT, IN puserid INT, IN pItemRequestNumber VARCHAR(50), IN pItemRequestDate DATETIME, IN pDeptID INT,
  IN pDescription VARCHAR(500), IN pEmployeeID INT, IN pItemRequestStatus VARCHAR(50))
BEGIN
  UPDATE itemrequests SET StationID = IFNULL(pStationID, 0), userid = IFNULL(puserid, 0), ItemRequestNumber = IFNULL(pItemRequestNumber, ItemRequestNumber),
    ItemRequestDate = IFNULL(pItemRequestDate, ItemRequestDate), deptID = IFNULL(pDeptID, 0), Requestdescription = IFNULL(pDescription, ''),
    EmployeeID = IFNULL(pEmployeeID, 0), ItemRequestStatus = IFNULL(pItemRequestStatus, 'PENDING'), StatusDate = NOW()
  WHERE ItemRequestid = pItemRequestid;
END //
DELIMITER ;
