DELIMITER //
-- The accounting period the books cover: from their first entry to their last (this year while they are empty).
CREATE PROCEDURE SelectAccountPeriod()
BEGIN
  SELECT 'Accounting Period' APDescription, DATE_FORMAT(IFNULL(MIN(transDate), MAKEDATE(YEAR(NOW()), 1)), '%Y-%m-%d') accountStartDate,
    DATE_FORMAT(IFNULL(MAX(transDate), NOW()), '%Y-%m-%d') accountEndDate
  FROM transactions;
END //
DELIMITER ;
