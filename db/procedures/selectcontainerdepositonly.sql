DELIMITER //
CREATE PROCEDURE selectcontainerdepositonly(IN pmasterid INT)
BEGIN
  SELECT cd.deposit, cd.depositdate, IFNULL(u.fullname, '') Fullname, cd.masterid, IFNULL(sa.shippingagentname, '') shippingagentname,
    IFNULL(om.ContainerNumber, '') Containernumber
  FROM containerdeposits cd
    LEFT JOIN users u ON u.userid = cd.userid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = cd.masterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
  WHERE cd.masterid = pmasterid
  ORDER BY cd.depositdate;
END //
DELIMITER ;
