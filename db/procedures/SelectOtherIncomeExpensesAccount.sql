DELIMITER //
CREATE PROCEDURE SelectOtherIncomeExpensesAccount()
BEGIN
  SELECT accountid, accountName, accountType AccountType, accountBalance, accountcategoryid accountCategoryid
  FROM accounts WHERE accountType IN ('Income', 'Expense') ORDER BY accountType, accountName;
END //
DELIMITER ;
