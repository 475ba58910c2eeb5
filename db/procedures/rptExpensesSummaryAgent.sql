DELIMITER //
-- The expenses of the period on the containers of one forwarding agent, one row a master (as rptExpensesSummaryAll).
CREATE PROCEDURE rptExpensesSummaryAgent(IN pdatefrom DATE, IN pdateto DATE, IN pagentid INT)
BEGIN
  SELECT IFNULL(om.ContainerNumber, '') ContainerNumber, IFNULL(sa.shippingagentname, '') Shippingagentname, IFNULL(sa.shippingagentaddress, '') shippingagentaddress,
    IFNULL(sa.shippingagentcity, '') shippingagentcity, IFNULL(sl.shippinglinename, '') Shippinglinename, om.ETA eta, SUM(x.expenseamount) invoice
  FROM expensestransactions x
    INNER JOIN oceanmasters om ON om.oceanmasterid = x.oceanmasterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
  WHERE DATE(x.expensedate) BETWEEN pdatefrom AND pdateto AND om.ForwardingAgentId = pagentid
  GROUP BY om.oceanmasterid, om.ContainerNumber, sa.shippingagentname, sa.shippingagentaddress, sa.shippingagentcity, sl.shippinglinename, om.ETA
  ORDER BY om.ETA;
END //
DELIMITER ;
