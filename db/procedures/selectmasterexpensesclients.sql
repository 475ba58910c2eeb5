DELIMITER //
-- The customers of the houses whose house BL, master BL or container number is pcontainernumber (BL/AWB Income /
-- Expenditure, the disbursements printout).
CREATE PROCEDURE selectmasterexpensesclients(IN pcontainernumber VARCHAR(100))
BEGIN
  SELECT IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientcity, '') clientcity, n.norrarixid Norrarixid,
    n.HouseBillOfLading Housebilloflading
  FROM norrarix n
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE pcontainernumber <> '' AND (n.HouseBillOfLading = pcontainernumber OR om.BillOfLading = pcontainernumber OR om.ContainerNumber = pcontainernumber)
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
