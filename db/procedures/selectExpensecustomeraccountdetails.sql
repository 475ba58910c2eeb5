DELIMITER //
-- Cheque Payments (and the petty cash screens' expense reader): the customer and shipment of an expense paid for a
-- house BL, shown when the expense is picked in the list: the customer charged (customerid, else the transport
-- customer), the bill of lading typed with it (else its house's, else its master's) and its container.
CREATE PROCEDURE selectExpensecustomeraccountdetails(IN pExpensetransid INT)
BEGIN
  SELECT e.expensestransid Expensetransid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber,
    COALESCE(NULLIF(e.BillofLading, ''), n.HouseBillOfLading, m.BillOfLading, '') billoflading,
    COALESCE(NULLIF(e.ContainerNumber, ''), m.ContainerNumber, '') containernumber
  FROM expensestransactions e
    LEFT JOIN clients c ON c.ClientId = IF(e.customerid <> 0, e.customerid, e.TransCustomerid)
    LEFT JOIN norrarix n ON n.norrarixid = e.houseid AND e.houseid <> 0
    LEFT JOIN oceanmasters m ON m.oceanmasterid = e.oceanmasterid
  WHERE e.expensestransid = pExpensetransid;
END //
DELIMITER ;
