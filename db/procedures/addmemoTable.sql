DELIMITER //
-- A row of a memo's table (description, quantity, rate, amount); the memo is saved with all its rows, so a row that
-- already has its id is rewritten and a new one (id 0) is added.
CREATE PROCEDURE addmemoTable(IN pmemoid INT, IN pamount DECIMAL(16,2), IN pQty INT, IN pRate DECIMAL(16,2), IN pDescription VARCHAR(500), IN pMemoItemID INT)
BEGIN
  IF IFNULL(pMemoItemID, 0) > 0 THEN
    UPDATE memotable SET Description = IFNULL(pDescription, ''), Quantity = IFNULL(pQty, 0), Rate = IFNULL(pRate, 0), amount = IFNULL(pamount, 0)
    WHERE ItemID = pMemoItemID;
  ELSE
    INSERT INTO memotable (memoid, Description, Quantity, Rate, amount)
    VALUES (pmemoid, IFNULL(pDescription, ''), IFNULL(pQty, 0), IFNULL(pRate, 0), IFNULL(pamount, 0));
  END IF;
END //
DELIMITER ;
