DELIMITER //
CREATE PROCEDURE addfreight(IN pFreightCommission DECIMAL(16,2), IN pFreightCurrencyid INT, IN pfreight DECIMAL(16,2), IN phouseID INT, IN pfreightDocumentCommission DECIMAL(16,2), IN pfreightpayment VARCHAR(20), IN pLineFreight DECIMAL(16,2), IN pFreightDate DATE, IN pFreightInstructions VARCHAR(500), IN pUserID INT)
BEGIN
  -- The principal's share due: the freight less the line's share and the freight and document commissions.
  INSERT INTO freights (FreightCommission, FreightCurrencyid, freight, houseID, freightDocumentCommission, freightpayment, LineFreight, FreightDate, FreightInstructions, UserID,
    convertedfreight, PrincipalFreightDue)
  SELECT pFreightCommission, pFreightCurrencyid, pfreight, phouseID, pfreightDocumentCommission, IFNULL(pfreightpayment, 'PREPAID'), pLineFreight, pFreightDate,
    IFNULL(pFreightInstructions, ''), pUserID, pfreight * IFNULL((SELECT exchangerate FROM freightcurrencies WHERE freightcurrencyid = pFreightCurrencyid), 1),
    GREATEST(pfreight - pLineFreight - pFreightCommission - pfreightDocumentCommission, 0);
END //
DELIMITER ;
