DELIMITER //
CREATE PROCEDURE allagentshippinginfo(IN pdatefrom DATETIME, IN pdateto DATETIME,
  OUT pshipment INT, OUT pcontainers INT, OUT pshipmentTransit INT, OUT pcontainersTransit INT,
  OUT pshipmentImport INT, OUT pcontainersImport INT, OUT pshipmentExport INT, OUT pcontainersExport INT,
  OUT pshipmentTransitImport INT, OUT pcontainersTransitImport INT, OUT pshipmentTransitExport INT, OUT pcontainersTransitExport INT)
BEGIN
  -- All agents' masters entered from pdatefrom to pdateto (whole days): shipments counted and their containers (units) summed,
  -- all, transit, import, export, transit import and transit export.
  SELECT COUNT(*), IFNULL(SUM(NoOfUnits), 0),
    IFNULL(SUM(Transit = 1), 0), IFNULL(SUM(IF(Transit = 1, NoOfUnits, 0)), 0),
    IFNULL(SUM(Direction = 'Import'), 0), IFNULL(SUM(IF(Direction = 'Import', NoOfUnits, 0)), 0),
    IFNULL(SUM(Direction = 'Export'), 0), IFNULL(SUM(IF(Direction = 'Export', NoOfUnits, 0)), 0),
    IFNULL(SUM(Transit = 1 AND Direction = 'Import'), 0), IFNULL(SUM(IF(Transit = 1 AND Direction = 'Import', NoOfUnits, 0)), 0),
    IFNULL(SUM(Transit = 1 AND Direction = 'Export'), 0), IFNULL(SUM(IF(Transit = 1 AND Direction = 'Export', NoOfUnits, 0)), 0)
  INTO pshipment, pcontainers, pshipmentTransit, pcontainersTransit, pshipmentImport, pcontainersImport, pshipmentExport, pcontainersExport,
    pshipmentTransitImport, pcontainersTransitImport, pshipmentTransitExport, pcontainersTransitExport
  FROM oceanmasters
  WHERE masterStamp >= DATE(pdatefrom) AND masterStamp < DATE(pdateto) + INTERVAL 1 DAY;
END //
DELIMITER ;
