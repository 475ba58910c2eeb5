DELIMITER //
CREATE PROCEDURE deleteinterchangewaybill(IN pnorrarixid INT)
BEGIN
  DELETE ic FROM interchangecontainers ic JOIN interchangewaybills iw ON iw.InterChangeWaybillId = ic.InterChangeWaybillId WHERE iw.norrarixID = pnorrarixid;
  DELETE FROM interchangewaybills WHERE norrarixID = pnorrarixid;
END //
DELIMITER ;
