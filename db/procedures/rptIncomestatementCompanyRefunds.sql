DELIMITER //
-- The container deposits refunded to the company, counted in the period their refund fell due (a deposit carries no
-- other refund date).
CREATE PROCEDURE rptIncomestatementCompanyRefunds(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(IFNULL(refundamount, amountpaid)), 0) amount FROM companydeposits WHERE refunded = 1 AND DATE(refundduedate) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
