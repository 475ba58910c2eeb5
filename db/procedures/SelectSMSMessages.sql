DELIMITER //
CREATE PROCEDURE SelectSMSMessages(IN pUserID INT)
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, IFNULL(c.clientphone, '') clientphone, IFNULL(sa.shippingagentname, '') shipper, IFNULL(lp.portname, '') loadingPort,
    n.JobDescription description, om.ContainerMix, n.trackingstatus TrackingStatus, om.BillOfLading, n.HouseBillOfLading housebilloflading
  FROM norrarix n
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
    LEFT JOIN ports lp ON lp.portid = om.PortOfLoadingId
  WHERE n.userid = pUserID
  ORDER BY om.ETA DESC;
END //
DELIMITER ;
