DELIMITER //
CREATE PROCEDURE deletememo(IN pmemoid INT)
BEGIN
  DELETE FROM MemoComments WHERE memoid = pmemoid;
  DELETE FROM memostaff WHERE memoid = pmemoid;
  DELETE FROM memodepts WHERE memoid = pmemoid;
  DELETE FROM memos WHERE memoid = pmemoid;
END //
DELIMITER ;
