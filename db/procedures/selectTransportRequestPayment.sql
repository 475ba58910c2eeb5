DELIMITER //
-- The transport payment requested on a house BL, with its master's units and container type.
CREATE PROCEDURE selectTransportRequestPayment(IN pnorrarixID INT)
BEGIN
  SELECT t.TransportPayID, t.DepositDate, t.ChequeNo, t.Userid, t.PaymentAmount, t.norrarixID, IFNULL(m.NoOfUnits, 0) NoofUnits, IFNULL(m.BillOfLading, '') Billoflading,
    IFNULL(ct.containertypename, '') ContainerTypename, t.ThirdPartyPayment, t.Remarks, t.DatePaid, t.ThirdPartyChequeNo, n.HouseBillOfLading HouseBilloflading, n.JobDescription
  FROM transportrequestpayments t
    INNER JOIN norrarix n ON n.norrarixid = t.norrarixID
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
  WHERE t.norrarixID = pnorrarixID
  ORDER BY t.TransportPayID;
END //
DELIMITER ;
