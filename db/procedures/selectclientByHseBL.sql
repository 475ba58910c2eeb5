DELIMITER //
-- BL Disbursements > search by house BL: the houses whose bill of lading holds the text typed, with their consignee and
-- their master's container, for the house list of the disbursement.
CREATE PROCEDURE selectclientByHseBL(IN pHseBL VARCHAR(100))
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, IFNULL(m.ContainerNumber, '') containernumber,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid
  FROM norrarix n
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE n.HouseBillOfLading LIKE CONCAT('%', IFNULL(pHseBL, ''), '%')
  ORDER BY n.norrarixid;
END //
DELIMITER ;
