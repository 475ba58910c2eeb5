DELIMITER //
-- BL Track Report: the BLs whose bill reached the stage picked in the period (COMPLETED: billed on the bill date;
-- DISPATCHED: dispatched; DELIVERED: delivered to the client; PENDING: file received, not billed; none: any stage saved in
-- the period), with their client, bill and stage dates.
CREATE PROCEDURE selecttrackingBillDeliveredRpt(IN pdatefrom DATE, IN pdateto DATE, IN pStatus VARCHAR(50))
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
  WHERE CASE IFNULL(pStatus, '')
      WHEN 'COMPLETED' THEN b.Billed = 1 AND DATE(b.BillDate) BETWEEN pdatefrom AND pdateto
      WHEN 'DISPATCHED' THEN b.Dispatched = 1 AND DATE(b.DateDispatched) BETWEEN pdatefrom AND pdateto
      WHEN 'DELIVERED' THEN b.BillDelivered = 1 AND DATE(b.DateBillDelivered) BETWEEN pdatefrom AND pdateto
      WHEN 'PENDING' THEN b.AccountsFileReceived = 1 AND b.Billed = 0 AND DATE(b.AccountsDateFileReceived) BETWEEN pdatefrom AND pdateto
      ELSE DATE(b.BillDateUpdated) BETWEEN pdatefrom AND pdateto END
  ORDER BY c.clientname, n.HouseBillOfLading;
END //
DELIMITER ;
