DELIMITER //
CREATE PROCEDURE editcontributiontype(IN pID INT, IN pName VARCHAR(100), IN pDescription VARCHAR(255), IN pTaxable TINYINT, IN pVariation VARCHAR(20), IN pAmount DECIMAL(16,2), IN pEmployerAmount DECIMAL(16,2), IN pSSF TINYINT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pCrAccountID INT, IN pCumulative TINYINT)
BEGIN
  UPDATE pay_contribution_type SET Contribution_Type_Name = pName, Contribution_Type_Description = pDescription, Contribution_Type_Taxable = pTaxable, Contribution_Type_Variation = pVariation,
    Contribution_Type_Amount = pAmount, Contribution_Type_Amount_By_Employer = pEmployerAmount, SSF = pSSF, DrAccountID = pDrAccountID, DrAccountItemID = pDrAccountItemID, CrAccountID = pCrAccountID, Cumulative = pCumulative
  WHERE Contribution_Type_ID = pID;
END
 //
DELIMITER ;
