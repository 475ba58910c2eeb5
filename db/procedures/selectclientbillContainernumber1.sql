DELIMITER //
-- The house bills of lading shipped in the container given (the master's container number or one of its containers), with
-- their consignee and the party consigned to. The Internal Delivery Note asks for a "BL/AWB #" in this box, so the master's
-- or the house's bill of lading finds its houses too.
CREATE PROCEDURE selectclientbillContainernumber1(IN pcontainernumber VARCHAR(100))
BEGIN
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, m.BillOfLading, IF(m.ContainerNumber <> '', m.ContainerNumber, pcontainernumber) containernumber,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid, n.ConsignedToId, IFNULL(k.clientname, '') ConsigneeName, IFNULL(k.clientnumber, '') ConsigneeNumber
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN clients k ON k.ClientId = n.ConsignedToId
  WHERE IFNULL(pcontainernumber, '') <> '' AND (m.ContainerNumber = pcontainernumber OR m.BillOfLading = pcontainernumber OR n.HouseBillOfLading = pcontainernumber
    OR EXISTS (SELECT 1 FROM shipmentcontainers sc WHERE sc.oceanmasterid = m.oceanmasterid AND sc.containerNumber = pcontainernumber))
  ORDER BY n.norrarixid;
END //
DELIMITER ;
