DELIMITER //
-- The expenses on one container (its number, or its master BL), whatever their date, as rptExpensesSummaryAll totals them.
CREATE PROCEDURE rptExpensesSummaryContainer(IN pcontainer VARCHAR(100))
BEGIN
  SELECT IFNULL(om.ContainerNumber, '') ContainerNumber, IFNULL(sa.shippingagentname, '') Shippingagentname, IFNULL(sa.shippingagentaddress, '') shippingagentaddress,
    IFNULL(sa.shippingagentcity, '') shippingagentcity, IFNULL(sl.shippinglinename, '') Shippinglinename, om.ETA eta, SUM(x.expenseamount) invoice
  FROM expensestransactions x
    INNER JOIN oceanmasters om ON om.oceanmasterid = x.oceanmasterid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = om.ForwardingAgentId
    LEFT JOIN shippinglines sl ON sl.shippinglineid = om.ShippingLineId
  WHERE pcontainer <> '' AND (om.ContainerNumber = pcontainer OR om.BillOfLading = pcontainer)
  GROUP BY om.oceanmasterid, om.ContainerNumber, sa.shippingagentname, sa.shippingagentaddress, sa.shippingagentcity, sl.shippinglinename, om.ETA
  ORDER BY om.ETA;
END //
DELIMITER ;
