DELIMITER //
CREATE PROCEDURE selectportterminal(IN pportid INT)
BEGIN
  -- The terminals of one port, for the load and discharge terminal lists.
  SELECT terminalid, terminalname, portid, terminalCode FROM terminals WHERE portid = pportid ORDER BY terminalname;
END //
DELIMITER ;
