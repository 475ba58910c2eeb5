DELIMITER //
-- Petty cash vouchers: the payments made out of petty cash in the period (Petty Cash screen), one voucher each, with
-- whom it was paid to, its number (the voucher number entered, else the payment's own), amount and who entered it.
CREATE PROCEDURE rptPettyCashVoucher(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(CONCAT_WS(' ', e.employeename, e.employeelastname), '') employeename, IF(t.VourcherNo <> '', t.VourcherNo, CAST(t.transactionid AS CHAR)) TransactionNumber,
    t.expenseamount amountpaid, t.expensedate datepaid, IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) TransactionDescription, t.Description PettyCashDetails,
    IFNULL(c.clientname, '') PettyCashOnBehalf, IFNULL(u.username, '') username
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN employees e ON e.employeeid = t.recipientid
    LEFT JOIN clients c ON c.ClientId = t.customerid
    LEFT JOIN users u ON u.userid = t.expenseuserid
  WHERE DATE(t.expensedate) BETWEEN pdatefrom AND pdateto
  ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
