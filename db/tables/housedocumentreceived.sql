CREATE TABLE housedocumentreceived (
  DocumentReceivedID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Housedocumenttypeid INT NOT NULL DEFAULT 0,
  norrarixid INT NOT NULL DEFAULT 0,
  DateReceived DATE NULL,
  KEY (norrarixid, Housedocumenttypeid)
);
