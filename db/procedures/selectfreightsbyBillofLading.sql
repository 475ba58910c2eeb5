DELIMITER //
CREATE PROCEDURE selectfreightsbyBillofLading(IN pbilloflading VARCHAR(100))
BEGIN
  SELECT f.freightid, f.freight, f.FreightCurrencyid freightcurrencyid, IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(fc.exchangerate, 1) exchangerate,
    IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(fc.freightcurrencystamp, f.freightstamp) freightcurrencystamp,
    h.norrarixid, h.clientid ClientID, IFNULL(c.clientname, '') ClientName, m.ETA eta, m.Voyage voyage, m.BillOfLading billoflading, m.BookingNumber, m.GrossWeight grossweight,
    f.convertedfreight, f.FreightCommission, f.freightDocumentCommission, f.freightpayment, f.LineFreight, f.PrincipalTotalPaid, f.PrincipalFreightDue, f.FreightInstructions
  FROM freights f
    INNER JOIN norrarix h ON h.norrarixid = f.houseID
    INNER JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = h.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
  WHERE h.HouseBillOfLading = pbilloflading OR m.BillOfLading = pbilloflading
  ORDER BY f.freightid;
END //
DELIMITER ;
