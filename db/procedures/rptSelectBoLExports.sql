DELIMITER //
-- The re-exports (pkgexports) of the packages found by what the Re Export Report's box takes: a package serial
-- number or id, a master or house bill of lading, or an export's declaration number.
CREATE PROCEDURE rptSelectBoLExports(IN pBoL VARCHAR(100))
BEGIN
  SELECT x.exportid, x.quantity Quantity, x.declarationnumber, x.destination, IFNULL(x.declarationdate, DATE(x.stamp)) declarationdate
  FROM pkgexports x
    LEFT JOIN packages p ON p.packageid = x.packageid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  WHERE TRIM(IFNULL(pBoL, '')) <> '' AND (x.declarationnumber = TRIM(pBoL) OR p.SerialNo = TRIM(pBoL) OR CAST(p.packageid AS CHAR) = TRIM(pBoL)
    OR n.HouseBillOfLading = TRIM(pBoL) OR m.BillOfLading = TRIM(pBoL))
  ORDER BY x.exportid;
END //
DELIMITER ;
