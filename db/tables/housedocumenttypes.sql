CREATE TABLE housedocumenttypes (
  Housedocumenttypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  documentname VARCHAR(150) NOT NULL
);
-- No reachable screen adds document types (the tracking screen's link to AddHouseDocumentType is on no page),
-- and a house's document needs one: the plainest documents of a shipment.
INSERT INTO housedocumenttypes (documentname) VALUES ('BILL OF LADING'), ('COMMERCIAL INVOICE'), ('PACKING LIST');
