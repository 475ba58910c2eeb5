DELIMITER //
-- The discounts given to clients in the period.
CREATE PROCEDURE rptIncomestatementDiscount(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(discountamount), 0) discountamount FROM clientdiscounts WHERE DATE(discountdatepaid) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
