DELIMITER //
-- Merge Charges: every row that names the duplicate charge (invoice, estimate and shipper invoice lines, bills,
-- expenses, petty cash payments and requests, disbursement lines, assets, warehouse shelves, withholding taxes and the
-- books' lines) is moved to the charge kept, then the duplicate is deleted. What was posted stays where it was posted.
CREATE PROCEDURE mergeCharges(IN pChargeToKeepID INT, IN pChargeToDeleteID INT)
BEGIN
  IF pChargeToKeepID > 0 AND pChargeToDeleteID > 0 AND pChargeToKeepID <> pChargeToDeleteID THEN
    UPDATE clientinvoicedetails SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    UPDATE estimatedetails SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    UPDATE shipperinvoicedetails SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    UPDATE bills SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    UPDATE expensestransactions SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    UPDATE otherexpenses SET descriptionid = pChargeToKeepID WHERE descriptionid = pChargeToDeleteID;
    UPDATE pettycashtransactions SET descriptionid = pChargeToKeepID WHERE descriptionid = pChargeToDeleteID;
    UPDATE pettycashrequests SET descriptionid = pChargeToKeepID WHERE descriptionid = pChargeToDeleteID;
    UPDATE masterexpensesdetails SET masterchargeid = pChargeToKeepID WHERE masterchargeid = pChargeToDeleteID;
    UPDATE fixedassets SET ChargeID = pChargeToKeepID WHERE ChargeID = pChargeToDeleteID;
    UPDATE warehouseshelftypes SET ChargeID = pChargeToKeepID WHERE ChargeID = pChargeToDeleteID;
    UPDATE warehouseshelves SET ChargeID = pChargeToKeepID WHERE ChargeID = pChargeToDeleteID;
    UPDATE with_holdingtaxes SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    UPDATE transactions SET chargeid = pChargeToKeepID WHERE chargeid = pChargeToDeleteID;
    DELETE FROM charges WHERE chargeid = pChargeToDeleteID;
  END IF;
END //
DELIMITER ;
