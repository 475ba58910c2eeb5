CREATE TABLE countries (
  countryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  countryname VARCHAR(100) NOT NULL,
  countrycode VARCHAR(10) NOT NULL DEFAULT ''
);
INSERT INTO countries (countryname, countrycode) VALUES ('Ghana', 'GH'), ('Nigeria', 'NG'), ('Togo', 'TG'), ('United Kingdom', 'GB'), ('United States', 'US');
