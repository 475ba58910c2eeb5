DELIMITER //
-- The transport payment requested on a house BL, with its client, its master's units and container type and the number of
-- company (inside) and third party trucks carrying its containers (transportcontainertrucks); also the request's print.
CREATE PROCEDURE selectTransportRequestPayment(IN pnorrarixID INT)
BEGIN
  SELECT t.TransportPayID, t.DepositDate, t.ChequeNo, t.Userid, t.PaymentAmount, t.norrarixID, IFNULL(m.NoOfUnits, 0) NoofUnits, IFNULL(m.BillOfLading, '') Billoflading,
    IFNULL(ct.containertypename, '') ContainerTypename, t.ThirdPartyPayment, t.Remarks, t.DatePaid, t.ThirdPartyChequeNo, n.HouseBillOfLading HouseBilloflading, n.JobDescription,
    IFNULL(c.clientname, '') ClientName, IFNULL(ct.containertypename, '') ContainerType,
    (SELECT COUNT(*) FROM transportcontainertrucks k WHERE k.norrarixid = t.norrarixID AND k.InsideTruck = 1 AND k.TruckID > 0) CompanyTrucks,
    (SELECT COUNT(*) FROM transportcontainertrucks k WHERE k.norrarixid = t.norrarixID AND k.InsideTruck = 0 AND k.TruckID > 0) ThirdPartyTrucks
  FROM transportrequestpayments t
    INNER JOIN norrarix n ON n.norrarixid = t.norrarixID
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
  WHERE t.norrarixID = pnorrarixID
  ORDER BY t.TransportPayID;
END //
DELIMITER ;
