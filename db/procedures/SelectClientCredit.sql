DELIMITER //
CREATE PROCEDURE SelectClientCredit(IN pCurrencyId INT, IN pClientId INT)
BEGIN
  SELECT cr.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber, cr.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    IFNULL(m.ContainerNumber, '') containernumber, SUM(cr.credit) credit
  FROM clientcredits cr
    LEFT JOIN clients c ON c.ClientId = cr.clientid
    LEFT JOIN norrarix n ON n.norrarixid = cr.houseid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  WHERE (pClientId = 0 OR cr.clientid = pClientId)
  GROUP BY cr.clientid, c.clientname, c.clientnumber, cr.houseid, n.HouseBillOfLading, m.ContainerNumber
  HAVING SUM(cr.credit) > 0
  ORDER BY clientname;
END //
DELIMITER ;
