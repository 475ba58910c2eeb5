DELIMITER //
CREATE PROCEDURE AddItemIssueDetail(IN pQty DECIMAL(16,2), IN puserid INT, IN pIssueID INT, IN pCost DECIMAL(16,2), IN pTransactionDate DATETIME, IN pStoreID INT,
  IN pEmployeeID INT, IN pDeptID INT, IN pStationID INT, IN pSRANo VARCHAR(50), OUT pStockIssueID INT)
BEGIN
  INSERT INTO stockissues (SIV, RequestID, IssueDate, quantity, Cost, StoreID, employeeID, deptID, StationID, userid)
  VALUES (IFNULL(pSRANo, ''), IFNULL(pIssueID, 0), IFNULL(pTransactionDate, NOW()), IFNULL(pQty, 0), IFNULL(pCost, 0), IFNULL(pStoreID, 0), IFNULL(pEmployeeID, 0),
    IFNULL(pDeptID, 0), IFNULL(pStationID, 0), IFNULL(puserid, 0));
  SET pStockIssueID = LAST_INSERT_ID();
END //
DELIMITER ;
