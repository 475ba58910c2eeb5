DELIMITER //
-- Petty Cash: the customer and shipment of a petty cash payment made for a house BL, shown when it is picked in the
-- list: the customer charged (customerid, else the transport customer), the bill of lading typed with it (else its
-- house's, else its master's) and its container.
CREATE PROCEDURE selectpettycashcustomeraccountdetails(IN ppettycashtransid INT)
BEGIN
  SELECT p.transactionid pettycashtransid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber,
    COALESCE(NULLIF(p.BillofLading, ''), n.HouseBillOfLading, m.BillOfLading, '') billoflading,
    COALESCE(NULLIF(p.ContainerNumber, ''), m.ContainerNumber, '') containernumber
  FROM pettycashtransactions p
    LEFT JOIN clients c ON c.ClientId = IF(p.customerid <> 0, p.customerid, p.TransCustomerid)
    LEFT JOIN norrarix n ON n.norrarixid = p.houseid AND p.houseid <> 0
    LEFT JOIN oceanmasters m ON m.oceanmasterid = p.oceanmasterid
  WHERE p.transactionid = ppettycashtransid;
END //
DELIMITER ;
