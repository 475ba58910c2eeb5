DELIMITER //
-- The deposit slip of a house BL: each client deposit taken on it (clientcreditpayments), with the client, the BL,
-- its container and job, and who took it.
CREATE PROCEDURE DepositSlip(IN phouseBL VARCHAR(100))
BEGIN
  SELECT cp.creditpaymentid, c.clientname, c.clientaddress, c.clientnumber, c.clientcity, cp.creditamount, cp.creditpaymode,
    cp.creditdatepaid, IFNULL(u.fullname, '') fullname, n.HouseBillOfLading housebilloflading, IFNULL(m.BillOfLading, '') billoflading,
    IFNULL(m.ContainerNumber, '') containernumber, IFNULL(m.JobNumber, '') jobNumber
  FROM clientcreditpayments cp
    INNER JOIN norrarix n ON n.norrarixid = cp.norrarixid
    INNER JOIN clients c ON c.ClientId = cp.clientid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN users u ON u.userid = cp.credituserid
  WHERE n.HouseBillOfLading = phouseBL
  ORDER BY cp.creditdatepaid, cp.creditpaymentid;
END //
DELIMITER ;
