DELIMITER //
CREATE PROCEDURE deletecompanyclientrenewalitem(IN pclientrenewalitemid INT)
BEGIN
  DELETE FROM clientrenewalitems WHERE ItemRenewalID = pclientrenewalitemid;
END //
DELIMITER ;
