DELIMITER //
CREATE PROCEDURE selectBLNotInvoiced()
BEGIN
  -- The house BLs that no client invoice is raised for yet, with their master's ETA, booking, load port and the user who entered them.
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, IFNULL(m.ETA, CURDATE()) ETA, IFNULL(m.BillOfLading, '') Billoflading,
    IFNULL(m.BookingNumber, '') BookingNumber, IFNULL(p.portname, '') loadport, IFNULL(m.ContainerNumber, '') containernumber,
    n.HouseBillOfLading, IFNULL(u.username, '') username, IFNULL(n.ContainerStatus, '') ContainerStatus
  FROM norrarix n
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN ports p ON p.portid = m.PortOfLoadingId
    LEFT JOIN users u ON u.userid = n.userid
  WHERE NOT EXISTS (SELECT 1 FROM clientinvoices i WHERE i.houseid = n.norrarixid)
  ORDER BY m.ETA;
END //
DELIMITER ;
