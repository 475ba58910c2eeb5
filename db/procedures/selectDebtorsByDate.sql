DELIMITER //
-- Debtors > Debtors by date: the caller hands no dates (the report shows the range it is given beside the rows), so
-- the rows are the debtors as they stand, the same rows and columns as selectDebtors, which fills the same table.
CREATE PROCEDURE selectDebtorsByDate()
BEGIN
  CALL selectDebtors();
END //
DELIMITER ;
