DELIMITER //
-- The freights recorded on the houses of a master (the freight invoice shows the first).
CREATE PROCEDURE selectfreightbyMasterId(IN pmasterid INT)
BEGIN
  SELECT f.freightid, f.freight, f.FreightCurrencyid freightcurrencyid, IFNULL(fc.freightcurrency, '') freightcurrency, IFNULL(fc.exchangerate, 1) exchangerate,
    IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(fc.freightcurrencystamp, f.freightstamp) freightcurrencystamp, f.houseID norrarixid, om.oceanmasterid OceanmasterID,
    om.ETA eta, om.Voyage voyage, om.BillOfLading billoflading, f.convertedfreight, f.FreightCommission, f.freightDocumentCommission, f.freightpayment, f.LineFreight,
    f.PrincipalTotalPaid, f.PrincipalFreightDue, f.FreightInstructions freightInstructions
  FROM freights f
    INNER JOIN norrarix n ON n.norrarixid = f.houseID
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
  WHERE om.oceanmasterid = pmasterid
  ORDER BY f.freightid;
END //
DELIMITER ;
