DELIMITER //
-- What a container's masters cost and brought: their shipper (loading forwarder) and the deposit it paid on them, the BL
-- expenses and petty cash spent on them, and what their clients were invoiced.
CREATE PROCEDURE rptExpensesManagement(IN pcontainernumber VARCHAR(100), OUT forwarder VARCHAR(150), OUT totalexpenses DECIMAL(16,2),
  OUT forwarderdeposit DECIMAL(16,2), OUT totalclientinvoiced DECIMAL(16,2))
BEGIN
  DROP TEMPORARY TABLE IF EXISTS tmpContMasters;
  CREATE TEMPORARY TABLE tmpContMasters AS SELECT om.oceanmasterid, om.ForwardingAgentId FROM oceanmasters om
    WHERE TRIM(pcontainernumber) <> '' AND (om.ContainerNumber = TRIM(pcontainernumber)
      OR EXISTS (SELECT 1 FROM shipmentcontainers sc WHERE sc.oceanmasterid = om.oceanmasterid AND sc.containerNumber = TRIM(pcontainernumber)));
  SELECT GROUP_CONCAT(DISTINCT sa.shippingagentname SEPARATOR ', ') INTO forwarder FROM tmpContMasters t JOIN shippingagents sa ON sa.shippingagentid = t.ForwardingAgentId;
  SELECT IFNULL((SELECT SUM(d.masterchargeamount) FROM masterexpensesdetails d JOIN masterexpenses m ON m.masterexpenseid = d.masterinvoiceid
      WHERE m.masterid IN (SELECT oceanmasterid FROM tmpContMasters)), 0)
    + IFNULL((SELECT SUM(expenseamount) FROM pettycashtransactions WHERE oceanmasterid IN (SELECT oceanmasterid FROM tmpContMasters)
      OR (ContainerNumber = TRIM(pcontainernumber) AND TRIM(pcontainernumber) <> '')), 0) INTO totalexpenses;
  SELECT IFNULL(SUM(cp.creditamount), 0) INTO forwarderdeposit FROM shippercreditpayments cp WHERE cp.masterid IN (SELECT oceanmasterid FROM tmpContMasters);
  SELECT IFNULL(SUM(ci.invoiceamount), 0) INTO totalclientinvoiced FROM clientinvoices ci JOIN norrarix n ON n.norrarixid = ci.houseid
    WHERE n.oceanmasterid IN (SELECT oceanmasterid FROM tmpContMasters);
  DROP TEMPORARY TABLE tmpContMasters;
END //
DELIMITER ;
