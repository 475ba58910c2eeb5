-- The warehouse (CFS) a master's containers were unstuffed into (Info's status change).
CREATE TABLE unstuffedinwarehouse (
  unstuffid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  oceanmasterid INT NOT NULL DEFAULT 0,
  warehouse VARCHAR(150) NOT NULL DEFAULT '',
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
