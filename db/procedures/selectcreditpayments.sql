DELIMITER //
-- The client deposits taken in the period (Deposit List).
CREATE PROCEDURE selectcreditpayments(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT p.creditpaymentid, p.creditamount, p.creditdatepaid, p.creditpaymode, p.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress,
    IFNULL(c.clientnumber, '') clientnumber, p.credituserid, IFNULL(u.fullname, '') fullname, p.banktransid, p.norrarixid, IFNULL(m.BillOfLading, '') Billoflading,
    IFNULL(m.ContainerNumber, '') containernumber, IFNULL(n.HouseBillOfLading, '') housebilloflading
  FROM clientcreditpayments p
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN users u ON u.userid = p.credituserid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  WHERE DATE(p.creditdatepaid) BETWEEN pdatefrom AND pdateto
  ORDER BY p.creditdatepaid DESC, p.creditpaymentid DESC;
END //
DELIMITER ;
