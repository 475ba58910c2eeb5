DELIMITER //
-- Receive Payments, Transfer: moves deposit credit from one client to another (clientcredits, kept on house 0 when it
-- is not a house's). Both credits sit in the same customer deposit account, so the books do not move.
CREATE PROCEDURE transferClientDeposit(IN pClientFromID INT, IN pClientToID INT, IN ptransfercredit DECIMAL(16,2), IN puserID INT)
BEGIN
  UPDATE clientcredits SET credit = credit - ptransfercredit WHERE clientid = pClientFromID AND houseid = 0;
  IF ROW_COUNT() = 0 THEN
    INSERT INTO clientcredits (clientid, houseid, NorraRixid, credit) VALUES (pClientFromID, 0, 0, -ptransfercredit);
  END IF;
  UPDATE clientcredits SET credit = credit + ptransfercredit WHERE clientid = pClientToID AND houseid = 0;
  IF ROW_COUNT() = 0 THEN
    INSERT INTO clientcredits (clientid, houseid, NorraRixid, credit) VALUES (pClientToID, 0, 0, ptransfercredit);
  END IF;
END //
DELIMITER ;
