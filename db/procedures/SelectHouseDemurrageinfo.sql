DELIMITER //
-- The demurrage records of a house BL.
CREATE PROCEDURE SelectHouseDemurrageinfo(IN pNorrarixID INT)
BEGIN
  SELECT DemurrageID, ReasonForDelay, AmountPaid DemurrageCost, Norrarixid, IFNULL(DatePaid, NOW()) DatePaid, userid, AmountPaidByCompany,
    AmountPaidByConsignee, Type, Remarks
  FROM demurrageinfos WHERE Norrarixid = pNorrarixID ORDER BY DemurrageID;
END //
DELIMITER ;
