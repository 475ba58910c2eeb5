DELIMITER //
CREATE PROCEDURE editfreight(IN pfreightid INT, IN pFreightCommission DECIMAL(16,2), IN pFreightCurrencyid INT, IN pfreight DECIMAL(16,2), IN phouseID INT, IN pfreightDocumentCommission DECIMAL(16,2), IN pfreightpayment VARCHAR(20), IN pLineFreight DECIMAL(16,2), IN pFreightDate DATE, IN pFreightInstructions VARCHAR(500), IN pUserID INT)
BEGIN
  UPDATE freights SET FreightCommission = pFreightCommission, FreightCurrencyid = pFreightCurrencyid, freight = pfreight, houseID = phouseID,
    freightDocumentCommission = pfreightDocumentCommission, freightpayment = IFNULL(pfreightpayment, 'PREPAID'), LineFreight = pLineFreight,
    FreightDate = pFreightDate, FreightInstructions = IFNULL(pFreightInstructions, ''), UserID = pUserID,
    convertedfreight = pfreight * IFNULL((SELECT exchangerate FROM freightcurrencies WHERE freightcurrencyid = pFreightCurrencyid), 1),
    PrincipalFreightDue = GREATEST(pfreight - pLineFreight - pFreightCommission - pfreightDocumentCommission, 0) - PrincipalTotalPaid
  WHERE freightid = pfreightid;
END //
DELIMITER ;
