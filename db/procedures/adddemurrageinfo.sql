DELIMITER //
-- Saves the demurrage record of a house BL (Demurage Info): a new one when pDemurrageID is 0, else that one is changed.
-- It records what the demurrage cost and who bore it; no account is picked, so it moves no money in the books.
CREATE PROCEDURE adddemurrageinfo(IN pAmountPaid DECIMAL(16,2), IN pNorrarixid INT, IN pDatePaid DATETIME, IN pReasonForDelay VARCHAR(255),
  IN pAmountPaidByConsignee DECIMAL(16,2), IN pRemarks VARCHAR(500), IN puserid INT, IN pType VARCHAR(50), IN pAmountPaidByCompany DECIMAL(16,2),
  IN pDemurrageID INT, IN pFreeDays INT)
BEGIN
  IF IFNULL(pDemurrageID, 0) = 0 THEN
    INSERT INTO demurrageinfos (Norrarixid, AmountPaid, DatePaid, ReasonForDelay, AmountPaidByConsignee, AmountPaidByCompany, Remarks, Type, FreeDays, userid)
    VALUES (pNorrarixid, IFNULL(pAmountPaid, 0), pDatePaid, IFNULL(pReasonForDelay, ''), IFNULL(pAmountPaidByConsignee, 0), IFNULL(pAmountPaidByCompany, 0),
      IFNULL(pRemarks, ''), IFNULL(pType, ''), IFNULL(pFreeDays, 0), puserid);
  ELSE
    UPDATE demurrageinfos SET AmountPaid = IFNULL(pAmountPaid, 0), DatePaid = pDatePaid, ReasonForDelay = IFNULL(pReasonForDelay, ''),
      AmountPaidByConsignee = IFNULL(pAmountPaidByConsignee, 0), AmountPaidByCompany = IFNULL(pAmountPaidByCompany, 0), Remarks = IFNULL(pRemarks, ''),
      Type = IFNULL(pType, ''), FreeDays = IFNULL(pFreeDays, 0), userid = puserid
    WHERE DemurrageID = pDemurrageID;
  END IF;
END //
DELIMITER ;
