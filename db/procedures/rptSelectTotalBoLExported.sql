DELIMITER //
-- The quantity re-exported in all the exports found by pBOL (a package serial number or id, a master or house bill of
-- lading, or a declaration number): the sum of the pkgexports quantities, which addpkgexport took off the packages.
CREATE PROCEDURE rptSelectTotalBoLExported(IN pBOL VARCHAR(100))
BEGIN
  SELECT IFNULL(SUM(x.quantity), 0) TotalQuantity
  FROM pkgexports x
    LEFT JOIN packages p ON p.packageid = x.packageid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  WHERE TRIM(IFNULL(pBOL, '')) <> '' AND (x.declarationnumber = TRIM(pBOL) OR p.SerialNo = TRIM(pBOL) OR CAST(p.packageid AS CHAR) = TRIM(pBOL)
    OR n.HouseBillOfLading = TRIM(pBOL) OR m.BillOfLading = TRIM(pBOL));
END //
DELIMITER ;
