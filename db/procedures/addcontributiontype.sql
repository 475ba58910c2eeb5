DELIMITER //
CREATE PROCEDURE addcontributiontype(IN pName VARCHAR(100), IN pDescription VARCHAR(255), IN pTaxable TINYINT, IN pVariation VARCHAR(20), IN pAmount DECIMAL(16,2), IN pEmployerAmount DECIMAL(16,2), IN pSSF TINYINT, IN pDrAccountID INT, IN pCrAccountID INT, IN pDrAccountItemID INT, IN pCumulative TINYINT)
BEGIN
  INSERT INTO pay_contribution_type (Contribution_Type_Name, Contribution_Type_Description, Contribution_Type_Taxable, Contribution_Type_Variation, Contribution_Type_Amount, Contribution_Type_Amount_By_Employer, SSF, DrAccountID, CrAccountID, DrAccountItemID, Cumulative)
  VALUES (pName, pDescription, pTaxable, pVariation, pAmount, pEmployerAmount, pSSF, pDrAccountID, pCrAccountID, pDrAccountItemID, pCumulative);
END
 //
DELIMITER ;
