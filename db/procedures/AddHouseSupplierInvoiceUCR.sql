DELIMITER //
CREATE PROCEDURE AddHouseSupplierInvoiceUCR(IN phouseid INT, IN pSupplierInvoice VARCHAR(100), IN pUCR VARCHAR(100))
BEGIN
  -- A house's supplier's invoice number and unique consignment reference, recorded on the MDA page.
  UPDATE norrarix SET SupplierInvoice = IFNULL(pSupplierInvoice, ''), UCR = IFNULL(pUCR, '') WHERE norrarixid = phouseid;
END //
DELIMITER ;
