DELIMITER //
CREATE PROCEDURE selectfreightbyInterval(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT f.freightid, f.freight, f.FreightCurrencyid freightcurrencyid, IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(fc.exchangerate, 1) exchangerate,
    IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(fc.freightcurrencystamp, f.freightstamp) freightcurrencystamp, f.houseID norrarixid,
    om.ETA eta, om.Voyage voyage, om.BillOfLading billoflading, om.GrossWeight grossweight, f.convertedfreight, f.FreightCommission,
    f.freightDocumentCommission, f.freightpayment, f.LineFreight
  FROM freights f
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
  WHERE DATE(IFNULL(f.FreightDate, f.freightstamp)) BETWEEN pdate1 AND pdate2
  ORDER BY om.ETA;
END //
DELIMITER ;
