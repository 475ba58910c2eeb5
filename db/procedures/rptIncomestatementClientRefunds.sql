DELIMITER //
-- The refunds paid to clients and shippers in the period.
CREATE PROCEDURE rptIncomestatementClientRefunds(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL((SELECT SUM(amountpaid) FROM clientrefundpayments WHERE DATE(datepaid) BETWEEN pdatefrom AND pdateto), 0)
    + IFNULL((SELECT SUM(amountpaid) FROM shippingagentrefundpayments WHERE DATE(datepaid) BETWEEN pdatefrom AND pdateto), 0) amount;
END //
DELIMITER ;
