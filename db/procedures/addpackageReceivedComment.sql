DELIMITER //
-- Clears a package to its consignee (goods receipt): its delivery note (deliverynotes, with the comment and date, read
-- back when the package is picked) and its status Delivered.
CREATE PROCEDURE addpackageReceivedComment(IN pnorrarixid INT, IN pComment VARCHAR(255), IN ppackageid INT, IN pdatereceived DATETIME)
BEGIN
  INSERT INTO deliverynotes (packageid, houseid, NoOfPackagesTaken, collectiondate, collectioncomments)
  SELECT packageid, IFNULL(pnorrarixid, norrarixid), NoOfPkgs, pdatereceived, IFNULL(pComment, '') FROM packages WHERE packageid = ppackageid;
  UPDATE packages SET packagestatus = 'Delivered' WHERE packageid = ppackageid;
END //
DELIMITER ;
