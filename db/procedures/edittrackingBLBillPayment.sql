DELIMITER //
-- BL Billing Status, last stage: the delivered bill is paid in part or in full.
CREATE PROCEDURE edittrackingBLBillPayment(IN pOceanhseid INT, IN pUserID INT, IN pAccountRemarks VARCHAR(255), IN pfullPaid TINYINT(1), IN pdateFullPaid DATETIME,
  IN ppartialPaid TINYINT(1), IN pdatePartialPaid DATETIME)
BEGIN
  UPDATE trackingblbill SET PaymentRemarks = IFNULL(pAccountRemarks, ''), FullPaid = IFNULL(pfullPaid, 0), DateFullPaid = pdateFullPaid,
    PartialPaid = IFNULL(ppartialPaid, 0), DatePartialPaid = pdatePartialPaid, UserID = pUserID, BillDateUpdated = NOW()
  WHERE norrarixid = pOceanhseid;
END //
DELIMITER ;
