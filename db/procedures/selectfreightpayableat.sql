DELIMITER //
CREATE PROCEDURE selectfreightpayableat(IN pcontainernumber VARCHAR(100))
BEGIN
  -- Where the freight of the houses in the container is payable: at the port of loading when prepaid, else at the port of discharge.
  SELECT DISTINCT IF(n.FreightTerms = 'PREPAID', IFNULL(pl.portname, ''), IFNULL(pd.portname, '')) freightpayableat
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
  WHERE (m.ContainerNumber = pcontainernumber OR m.oceanmasterid IN (SELECT oceanmasterid FROM shipmentcontainers WHERE containerNumber = pcontainernumber));
END //
DELIMITER ;
