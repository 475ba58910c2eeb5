DELIMITER //
CREATE PROCEDURE selectShipTransitPort(IN phouseid INT)
BEGIN
  SELECT p.portname
  FROM norrarix n
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    INNER JOIN ports p ON p.portid = om.TransitPortId
  WHERE n.norrarixid = phouseid;
END //
DELIMITER ;
