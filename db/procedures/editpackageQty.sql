DELIMITER //
CREATE PROCEDURE editpackageQty(IN ppackageid INT, IN pNoOfPackagesTaken INT, IN pnorrarixid INT, IN pdeliverydate DATETIME, IN pdeliverycomment VARCHAR(255), IN preceipt VARCHAR(100), IN preceivedby VARCHAR(150), IN puserid INT)
BEGIN
  INSERT INTO deliverynotes (packageid, houseid, NoOfPackagesTaken, collectiondate, collectioncomments, receipt, receivedby, userid)
  VALUES (ppackageid, pnorrarixid, pNoOfPackagesTaken, pdeliverydate, pdeliverycomment, preceipt, preceivedby, puserid);
  UPDATE packages SET PkgQtyLeft = PkgQtyLeft - pNoOfPackagesTaken WHERE packageid = ppackageid;
END //
DELIMITER ;
