DELIMITER //
-- The company expenses paid by cheque in the period (expensestransactions with a cheque number), with their vendor.
CREATE PROCEDURE selectChequeExpenses(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT x.expenseamount, IF(x.vendortype = 's', IFNULL(sl.shippinglinename, ''), IFNULL(sa.shippingagentname, '')) ShippingAgentname,
    IFNULL(ch.chargename, x.DescribeExpense) expensesdescription, x.chequenumber ChequeNumber, IF(x.Paymode = '', 'Cheque', x.Paymode) paymode, x.expensedate
  FROM expensestransactions x LEFT JOIN charges ch ON ch.chargeid = x.chargeid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = x.vendorid LEFT JOIN shippinglines sl ON sl.shippinglineid = x.vendorid
  WHERE x.chequenumber <> '' AND DATE(x.expensedate) BETWEEN pdatefrom AND pdateto ORDER BY x.expensedate, x.expensestransid;
END //
DELIMITER ;
