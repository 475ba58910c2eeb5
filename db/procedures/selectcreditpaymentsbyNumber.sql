DELIMITER //
-- The client deposits on a house or master BL or container number (Deposit List search).
CREATE PROCEDURE selectcreditpaymentsbyNumber(IN pBL VARCHAR(100))
BEGIN
  SELECT p.creditpaymentid, p.creditamount, p.creditdatepaid, p.creditpaymode, p.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress,
    IFNULL(c.clientnumber, '') clientnumber, p.credituserid, IFNULL(u.fullname, '') fullname, p.banktransid, p.norrarixid, IFNULL(m.BillOfLading, '') Billoflading,
    IFNULL(m.ContainerNumber, '') containernumber, IFNULL(n.HouseBillOfLading, '') housebilloflading
  FROM clientcreditpayments p
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN users u ON u.userid = p.credituserid
    LEFT JOIN norrarix n ON n.norrarixid = p.norrarixid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  WHERE n.HouseBillOfLading = pBL OR m.BillOfLading = pBL OR m.ContainerNumber = pBL
  ORDER BY p.creditdatepaid DESC, p.creditpaymentid DESC;
END //
DELIMITER ;
