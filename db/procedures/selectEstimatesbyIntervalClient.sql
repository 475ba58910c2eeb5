DELIMITER //
CREATE PROCEDURE selectEstimatesbyIntervalClient(IN pdate1 DATE, IN pdate2 DATE, IN pClientId INT)
BEGIN
  SELECT e.estimateid, e.estimateamount, e.houseid norrarixid, e.clientid, IFNULL(c.clientname, '') clientname, IFNULL(m.BillOfLading, '') billoflading,
    IFNULL(m.ContainerNumber, '') containernumber, IFNULL(m.JobType, '') jobType, IFNULL(n.HouseBillOfLading, '') housebilloflading, IFNULL(u.fullname, '') FullName,
    e.estimatedate, e.EstimateNotes estimatenotes, e.totaltax, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(e.Validity, DATE(e.estimatedate)) Validity,
    e.estimatenumber EstimateNumber, IFNULL(e.QuoteRequestDate, e.estimatedate) QuoteRequestDate, IFNULL(e.DateSent, e.estimatedate) DateSent,
    e.Approved, e.ReasonNotApproved, e.Remarks, e.QtyInvoice
  FROM estimates e
    LEFT JOIN clients c ON c.ClientId = e.clientid
    LEFT JOIN norrarix n ON n.norrarixid = e.houseid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN users u ON u.userid = e.userid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = e.freightcurrencyid
  WHERE DATE(e.estimatedate) BETWEEN pdate1 AND pdate2 AND (pClientId = 0 OR e.clientid = pClientId)
  ORDER BY e.estimatedate, e.estimateid;
END //
DELIMITER ;
