DELIMITER //
CREATE PROCEDURE SelectIDF(IN pdate1 DATE, IN pdate2 DATE, IN ptype VARCHAR(20), IN pclientid INT, IN pbilloflading VARCHAR(100))
BEGIN
  -- The IDFs entered on houses: of one client (ptype Consignee), of one BL (ptype Billoflading), of the BLs arriving in the period (ptype eta), else those dated (IDFDate) in the period.
  SELECT m.ETA ETA,
    i.idfnumber IDFNumber,
    i.invoicenumber IDFInvoiceNumber,
    i.idfdate IDFDate,
    c.clientname Clientname,
    n.JobDescription Description,
    m.BillOfLading BillOfLading,
    n.NoOfPkgs NoOfPkgs
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
  WHERE i.idfdate IS NOT NULL AND CASE ptype WHEN 'Consignee' THEN n.clientid = pclientid WHEN 'Billoflading' THEN (m.BillOfLading = pbilloflading OR n.HouseBillOfLading = pbilloflading) WHEN 'eta' THEN m.ETA BETWEEN pdate1 AND pdate2 ELSE i.idfdate BETWEEN pdate1 AND pdate2 END
  ORDER BY i.idfdate;
END //
DELIMITER ;
