DELIMITER //
-- The petty cash spent on the container (entered against it, or against a master that carries it).
CREATE PROCEDURE rptContainerPettyCashExpenses(IN pcontainer VARCHAR(100))
BEGIN
  SELECT IFNULL(pd.expensesdescription, t.Description) expensesdescription, IFNULL(c.clientname, '') customer, t.expenseamount amount, t.expensedate,
    CAST(t.transactionid AS CHAR) pettycashtransid
  FROM pettycashtransactions t LEFT JOIN pettycashexpensesdescriptions pd ON pd.expensesdescriptionId = t.descriptionid
    LEFT JOIN clients c ON c.ClientId = t.customerid LEFT JOIN oceanmasters om ON om.oceanmasterid = t.oceanmasterid
  WHERE TRIM(pcontainer) <> '' AND (t.ContainerNumber = TRIM(pcontainer) OR om.ContainerNumber = TRIM(pcontainer))
  ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
