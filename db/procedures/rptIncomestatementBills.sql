DELIMITER //
-- The income statement's cost of the period's vendor bills, by the charge billed (else the bill's description).
CREATE PROCEDURE rptIncomestatementBills(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(ch.chargename, b.billDescription) chargename, SUM(b.billamount) amount
  FROM bills b LEFT JOIN charges ch ON ch.chargeid = b.chargeid WHERE b.billdate BETWEEN pdatefrom AND pdateto
  GROUP BY IFNULL(ch.chargename, b.billDescription) ORDER BY chargename;
END //
DELIMITER ;
