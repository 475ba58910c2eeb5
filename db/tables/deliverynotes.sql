CREATE TABLE deliverynotes (
  deliverynoteid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  packageid INT NOT NULL,
  houseid INT NOT NULL DEFAULT 0,
  NoOfPackagesTaken INT NOT NULL DEFAULT 0,
  collectiondate DATETIME NULL,
  collectioncomments VARCHAR(255) NOT NULL DEFAULT '',
  receipt VARCHAR(100) NOT NULL DEFAULT '',
  receivedby VARCHAR(150) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0
);
