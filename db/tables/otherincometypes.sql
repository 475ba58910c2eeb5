CREATE TABLE otherincometypes (
  incomeTypeID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  incomeType VARCHAR(100) NOT NULL
);
-- No screen adds income types (the Other Income screen only picks one): the kinds of non-freight income a forwarder takes.
INSERT INTO otherincometypes (incomeTypeID, incomeType) VALUES (1, 'Commission'), (2, 'Rent'), (3, 'Storage');
