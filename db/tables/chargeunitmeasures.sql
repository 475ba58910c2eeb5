CREATE TABLE chargeunitmeasures (
  chargeunitmeasureid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  chargeunitmeasure VARCHAR(50) NOT NULL
);
