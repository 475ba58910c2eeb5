DELIMITER //
-- Cheque Payments: the transport details of an expense paid on a transport or driver account, shown when it is picked
-- in the list: its truck, driver, destination and origin, the customer carried for and the BL with its house and master.
CREATE PROCEDURE selectTransportExpenseList(IN pExpensetransid INT)
BEGIN
  SELECT e.carnumber, IFNULL(TRIM(CONCAT(em.employeename, ' ', em.employeelastname)), '') employeename, d.transportdestination destination,
    o.transportdestination origin, e.TransCustomerid clientid, e.BillofLading, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber,
    e.houseid NorrarixID, IFNULL(e.oceanmasterid, 0) OceanmasterID
  FROM expensestransactions e
    LEFT JOIN employees em ON em.employeeid = e.employeeid
    LEFT JOIN transportdestination d ON d.transportdestinationID = e.destinationID
    LEFT JOIN transportdestination o ON o.transportdestinationID = e.OriginID
    LEFT JOIN clients c ON c.ClientId = e.TransCustomerid
  WHERE e.expensestransid = pExpensetransid;
END //
DELIMITER ;
