DELIMITER //
-- A new freight invoice of a client's house, in the currency of the house's freight; its number is its id. The amount
-- follows on Save (editfreightinvoice). A freight invoice moves no money: the receipts that settle it do
-- (addfreightpaymentNew).
CREATE PROCEDURE addfreightinvoice(IN phouseid INT, IN pclientid INT, IN puserid INT, OUT pinvoicenumber VARCHAR(50), OUT pinvoiceid INT)
BEGIN
  DECLARE vCurrency INT DEFAULT 0;
  DECLARE vRate DECIMAL(16,6) DEFAULT 1;
  SELECT f.FreightCurrencyid, IFNULL(fc.exchangerate, 1) INTO vCurrency, vRate
  FROM freights f LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.FreightCurrencyid
  WHERE f.houseID = phouseid ORDER BY f.freightid LIMIT 1;
  INSERT INTO freightinvoices (invoicedate, houseid, clientid, userid, InvoiceType, freightcurrencyid, exchangeRate)
  VALUES (NOW(), phouseid, pclientid, puserid, 'FREIGHT', vCurrency, vRate);
  SET pinvoiceid = LAST_INSERT_ID();
  SET pinvoicenumber = CAST(pinvoiceid AS CHAR);
  UPDATE freightinvoices SET invoicenumber = pinvoicenumber WHERE freightinvoiceid = pinvoiceid;
END //
DELIMITER ;
