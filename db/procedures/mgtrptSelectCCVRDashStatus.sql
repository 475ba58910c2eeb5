DELIMITER //
CREATE PROCEDURE mgtrptSelectCCVRDashStatus()
BEGIN
  -- This year's CCVRs: Safe those not petitioned, UnSafe those petitioned and not resolved, Petition all petitioned.
  SELECT SUM(f.Petitioned = 0) Safe, SUM(f.Petitioned = 1 AND f.DatePetitionResolved IS NULL) UnSafe, 'CCVR' CCVR, SUM(f.Petitioned = 1) Petition
  FROM trackingfcvr f
  WHERE YEAR(IFNULL(f.dateissued, f.CCVRStamp)) = YEAR(CURDATE());
END //
DELIMITER ;
