CREATE TABLE trackingshippinglinestatus (
  trackingStatusID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  trackingStatus VARCHAR(100) NOT NULL
);
