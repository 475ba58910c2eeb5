DELIMITER //
-- Purges the client deposits paid in the period (over three years old, see UIPurgeDatabase) from the deposit list;
-- what they posted to the books stays.
CREATE PROCEDURE purgecreditpayments(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  DELETE FROM clientcreditpayments WHERE DATE(creditdatepaid) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
