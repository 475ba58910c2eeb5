DELIMITER //
CREATE PROCEDURE UpdateBLReferenceNo(IN pBLReferenceNo VARCHAR(100), IN pnorrarixid INT)
BEGIN
  -- The client's own reference for a house BL, edited in the CCVR list's cell.
  UPDATE norrarix SET ClientBLReference = IFNULL(pBLReferenceNo, '') WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
