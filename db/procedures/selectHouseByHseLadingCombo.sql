DELIMITER //
CREATE PROCEDURE selectHouseByHseLadingCombo(IN phseBL VARCHAR(100))
BEGIN
  SELECT h.norrarixid, h.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber, h.notify, h.HouseBillOfLading,
    h.notes, h.trackingstatus, h.userid
  FROM norrarix h
    INNER JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = h.clientid
  WHERE h.HouseBillOfLading = phseBL OR m.BillOfLading = phseBL
  ORDER BY h.HouseBillOfLading;
END //
DELIMITER ;
