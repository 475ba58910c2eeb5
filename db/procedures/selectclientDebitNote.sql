DELIMITER //
CREATE PROCEDURE selectclientDebitNote(IN pclientid INT)
BEGIN
  SELECT d.debitnoteid debitnoteId, d.clientid, c.clientname, d.debitnoteamount, d.userid, d.debitnotedate
  FROM debitnotes d INNER JOIN clients c ON c.ClientId = d.clientid
  WHERE d.clientid = pclientid
  ORDER BY d.debitnotedate DESC, d.debitnoteid DESC;
END //
DELIMITER ;
