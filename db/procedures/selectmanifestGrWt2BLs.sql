DELIMITER //
-- The weights of two master BLs put on one manifest: net is the sum of their houses' weights, gross the master's.
CREATE PROCEDURE selectmanifestGrWt2BLs(IN pBillofLading VARCHAR(100), IN pBillofLading1 VARCHAR(100), OUT net1 DECIMAL(16,3), OUT net2 DECIMAL(16,3),
  OUT gross1 DECIMAL(16,3), OUT gross2 DECIMAL(16,3))
BEGIN
  SELECT IFNULL(SUM(n.weight), 0) INTO net1 FROM norrarix n JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid WHERE om.BillOfLading = pBillofLading AND n.ShowInManifest = 1;
  SELECT IFNULL(SUM(n.weight), 0) INTO net2 FROM norrarix n JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid WHERE om.BillOfLading = pBillofLading1 AND n.ShowInManifest = 1;
  SELECT IFNULL(SUM(GrossWeight), 0) INTO gross1 FROM oceanmasters WHERE BillOfLading = pBillofLading;
  SELECT IFNULL(SUM(GrossWeight), 0) INTO gross2 FROM oceanmasters WHERE BillOfLading = pBillofLading1;
END //
DELIMITER ;
