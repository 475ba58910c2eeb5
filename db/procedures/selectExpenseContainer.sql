DELIMITER //
-- The containers ticked for an expense (Cheque Payments, Petty Cash), shown ticked again when it is picked in the list.
CREATE PROCEDURE selectExpenseContainer(IN pTransID INT)
BEGIN
  SELECT ec.transContainerID, ec.ContainerID, IF(ec.ContainerNumber <> '', ec.ContainerNumber, IFNULL(sc.containerNumber, '')) ContainerNumber
  FROM expensetransactioncontainers ec LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = ec.ContainerID
  WHERE ec.ExpenseID = pTransID
  ORDER BY ec.transContainerID;
END //
DELIMITER ;
