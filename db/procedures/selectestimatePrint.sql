DELIMITER //
CREATE PROCEDURE selectestimatePrint(IN pestimateid INT)
BEGIN
  SELECT e.estimateid EstimateID, IFNULL(om.ContainerNumber, '') ContainerNumber, IFNULL(c.clientname, '') ClientName, IFNULL(c.clientaddress, '') ClientAddress,
    IFNULL(c.clientcity, '') ClientCity, IFNULL(sa.shippingagentname, '') shippingagentname, IFNULL(ch.chargename, '') ChargeName, e.estimateamount EstimateAmount,
    d.chargetype ChargeType, IFNULL(n.HouseBillOfLading, '') HouseBillOfLading, IFNULL(om.BillOfLading, '') BillOfLading, IFNULL(u.fullname, '') Fullname,
    d.chargeamount, d.chargetax, d.chargeamount + d.chargetax + d.chargeLevy totalcharge, om.NoOfUnits, IFNULL(ct.containertypename, '') containertypename,
    om.ETA, e.estimatedate EstimateDate, e.EstimateNotes
  FROM estimates e
    INNER JOIN estimatedetails d ON d.estimateid = e.estimateid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    LEFT JOIN clients c ON c.ClientId = e.clientid
    LEFT JOIN norrarix n ON n.norrarixid = e.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
    LEFT JOIN users u ON u.userid = e.userid
  WHERE e.estimateid = pestimateid
  ORDER BY d.estimatedetailid;
END //
DELIMITER ;
