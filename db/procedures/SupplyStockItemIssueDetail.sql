DELIMITER //
CREATE PROCEDURE SupplyStockItemIssueDetail(IN pTransactionDate DATETIME, IN pItemQty DECIMAL(16,2), IN pOldQty DECIMAL(16,2), IN pChargeID INT, IN puserid INT,
  IN pReq VARCHAR(50), IN pIssueDetailID INT, IN pEmployeeID INT, IN pDeptID INT, IN pSRANo VARCHAR(50), IN pStoreID INT, IN pItemDetailID INT, IN pStationID INT)
BEGIN
  -- a line of a voucher opened again (its id given) is changed, a new line added
  IF IFNULL(pItemDetailID, 0) <> 0 AND EXISTS (SELECT 1 FROM stockissuedetails WHERE ItemTransferid = pItemDetailID) THEN
    UPDATE stockissuedetails SET quantity = IFNULL(pItemQty, 0), ProductItemID = pChargeID, DateIssued = IFNULL(pTransactionDate, DateIssued)
    WHERE ItemTransferid = pItemDetailID;
  ELSE
    INSERT INTO stockissuedetails (StockIssueID, SIV, ProductItemID, quantity, IssueCostPrice, RequestNo, StoreID, employeeID, deptID, StationID, DateIssued, userid)
    VALUES (pIssueDetailID, IFNULL(pSRANo, ''), pChargeID, IFNULL(pItemQty, 0),
      IFNULL((SELECT costPrice FROM inventory WHERE ProductItemID = pChargeID AND StoreID = IFNULL(pStoreID, 0)), 0), IFNULL(pReq, ''), IFNULL(pStoreID, 0),
      IFNULL(pEmployeeID, 0), IFNULL(pDeptID, 0), IFNULL(pStationID, 0), IFNULL(pTransactionDate, NOW()), IFNULL(puserid, 0));
  END IF;
  -- the store gives out what is issued now beyond what was issued before on the line
  UPDATE inventory SET Qty = Qty - (IFNULL(pItemQty, 0) - IFNULL(pOldQty, 0))
  WHERE ProductItemID = pChargeID AND StoreID = IFNULL(pStoreID, 0);
  UPDATE itemrequestdetails d INNER JOIN itemrequests r ON r.ItemRequestid = d.ItemRequestID
  SET d.QtyIssued = d.QtyIssued + IFNULL(pItemQty, 0) - IFNULL(pOldQty, 0)
  WHERE r.ItemRequestNumber = IFNULL(pReq, '') AND r.ItemRequestNumber <> '' AND d.productitemid = pChargeID;
  -- a request whose lines are all given is supplied
  UPDATE itemrequests r SET r.ItemRequestStatus = 'SUPPLIED', r.StatusDate = NOW()
  WHERE r.ItemRequestNumber = IFNULL(pReq, '') AND r.ItemRequestNumber <> ''
    AND NOT EXISTS (SELECT 1 FROM itemrequestdetails d WHERE d.ItemRequestID = r.ItemRequestid AND d.QtyIssued < d.QtyRequested);
END //
DELIMITER ;
