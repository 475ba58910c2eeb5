DELIMITER //
CREATE PROCEDURE selectOceanmasterPkgDescriptionWeight(IN pinvoiceid INT)
BEGIN
  SELECT om.GrossWeight Grossweight, n.JobDescription Description
  FROM clientinvoices ci
    INNER JOIN norrarix n ON n.norrarixid = ci.houseid
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
  WHERE ci.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
