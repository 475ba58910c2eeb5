DELIMITER //
CREATE PROCEDURE editestimateCurrencyDravaVik(IN pestimateid INT, IN pestimatedate DATETIME, IN pValiditydate DATETIME, IN pnotes VARCHAR(1000), IN pContactPerson VARCHAR(150),
  IN pClientID INT, IN pestimateamount DECIMAL(16,2), IN ptotalLevy DECIMAL(16,2), IN ptotaltax DECIMAL(16,2), IN puserid INT, IN pCurrencyid INT, IN pcurrencyRate DECIMAL(16,6),
  IN pwht DECIMAL(16,6), IN pBankChargeRate DECIMAL(16,6), IN pFreightMarkupBuying DECIMAL(16,2), IN pFreightMarkupSelling DECIMAL(16,2), IN pProfitShareToAgent DECIMAL(16,2),
  IN pFreightMargin DECIMAL(16,2), IN pQtyInvoice TINYINT(1))
BEGIN
  -- Saves a quotation's header (UIAddEstimateCurrencyOnly): its totals in the currency picked, at that currency's rate.
  UPDATE estimates SET estimatedate = pestimatedate, Validity = pValiditydate, EstimateNotes = IFNULL(pnotes, ''), ContactPerson = IFNULL(pContactPerson, ''),
    clientid = IFNULL(pClientID, clientid), estimateamount = IFNULL(pestimateamount, 0), TotalLevy = IFNULL(ptotalLevy, 0), totaltax = IFNULL(ptotaltax, 0),
    userid = IFNULL(puserid, userid), freightcurrencyid = IFNULL(pCurrencyid, 0), currencyrate = IFNULL(pcurrencyRate, 1), wht = IFNULL(pwht, 0),
    BankChargeRate = IFNULL(pBankChargeRate, 0), FreightMarkupBuying = IFNULL(pFreightMarkupBuying, 0), FreightMarkupSelling = IFNULL(pFreightMarkupSelling, 0),
    ProfitShareToAgent = IFNULL(pProfitShareToAgent, 0), FreightMargin = IFNULL(pFreightMargin, 0), QtyInvoice = IFNULL(pQtyInvoice, 0)
  WHERE estimateid = pestimateid;
END //
DELIMITER ;
