DELIMITER //
CREATE PROCEDURE selectConsoLeadReportItems(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT * FROM vwpackagemonitoring
  WHERE JobType = 'CONSOLIDATION' AND ETA BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY ETA, HouseBillOfLading;
END //
DELIMITER ;
