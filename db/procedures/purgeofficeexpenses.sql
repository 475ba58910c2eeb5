DELIMITER //
-- Purges the office expenses paid in the period (over three years old, see UIPurgeDatabase) from the expense lists;
-- what they posted to the books stays.
CREATE PROCEDURE purgeofficeexpenses(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  DELETE FROM expensestransactions WHERE DATE(expensedate) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
