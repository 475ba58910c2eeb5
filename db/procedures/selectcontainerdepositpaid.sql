DELIMITER //
-- A master's expenses (masterexpenses) against the deposits taken on its container (containerdeposits); totalexpenses is
-- NULL when no expense is entered yet.
CREATE PROCEDURE selectcontainerdepositpaid(IN pmasterid INT)
BEGIN
  SELECT om.oceanmasterid masterid, (SELECT SUM(me.masterinvoiceamount) FROM masterexpenses me WHERE me.masterid = om.oceanmasterid) totalexpenses,
    IFNULL((SELECT SUM(cd.deposit) FROM containerdeposits cd WHERE cd.masterid = om.oceanmasterid), 0) deposit,
    IFNULL(sa.shippingagentname, '') shippingagentname, om.ContainerNumber containernumber
  FROM oceanmasters om
    LEFT JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
  WHERE om.oceanmasterid = pmasterid;
END //
DELIMITER ;
