DELIMITER //
CREATE PROCEDURE editmemoComments(IN pmemoid INT, IN pMemoComments TEXT)
BEGIN
  UPDATE memos SET MemoComments = pMemoComments WHERE memoid = pmemoid;
END //
DELIMITER ;
