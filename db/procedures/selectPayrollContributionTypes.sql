DELIMITER //
CREATE PROCEDURE selectPayrollContributionTypes()
BEGIN
  SELECT t.Contribution_Type_ID, t.Contribution_Type_Name, t.Contribution_Type_Description, t.Contribution_Type_Taxable,
    t.Contribution_Type_Variation, t.Contribution_Type_Amount, t.Contribution_Type_Amount_By_Employer, t.SSF,
    t.CrAccountID, IFNULL(la.accountName, '') liabAccountName, IFNULL(la.accountType, '') liabAccountType,
    t.DrAccountItemID, IFNULL(ei.accountItemName, '') expAccountItemName, t.DrAccountID, IFNULL(ea.accountName, '') expAccountName,
    IFNULL(ea.accountType, '') expAccountType, t.Cumulative
  FROM pay_contribution_type t
    LEFT JOIN accounts la ON la.accountid = t.CrAccountID
    LEFT JOIN accountitems ei ON ei.accountItemId = t.DrAccountItemID
    LEFT JOIN accounts ea ON ea.accountid = t.DrAccountID
  ORDER BY t.Contribution_Type_Name;
END //
DELIMITER ;
