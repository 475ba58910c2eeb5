DELIMITER //
-- BL Track Report for one client: its BLs whose bill stage was saved in the period, as selecttrackingBillDeliveredRpt lists them.
CREATE PROCEDURE selecttrackingClientBillDeliveredRpt(IN pClientID INT, IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT n.HouseBillOfLading housebilloflading, m.BillOfLading, IFNULL(c.clientname, '') ClientName, IFNULL(c.clientname, '') client, IFNULL(c.clientphone, '') clientphone,
    b.BillNumber, b.BillAmount, b.BillStatus, b.BillDateUpdated, b.AccountsDateFileReceived, b.ReceivedRemarks AccountsRemarks, b.DateDispatched, b.DateBillDelivered,
    b.BillReceivedBy, IFNULL(fc.currencysymbol, '') currencysymbol, n.trackingstatus TrackingStatus, m.JobType, m.Direction, m.BoxFileNo, m.T20FT, m.F40FT,
    n.JobDescription Description, n.stamp DateDocReceived
  FROM trackingblbill b
    INNER JOIN norrarix n ON n.norrarixid = b.norrarixid
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.BillCurrencyID
  WHERE n.clientid = pClientID AND DATE(b.BillDateUpdated) BETWEEN pdatefrom AND pdateto
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
