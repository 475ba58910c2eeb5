CREATE TABLE chargeunitmeasures (
  chargeunitmeasureid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  chargeunitmeasure VARCHAR(50) NOT NULL
);
-- No reachable screen adds units (Addchargeunitmeasure is opened by no code), and a store item needs one:
-- the plainest units of items and charges.
INSERT INTO chargeunitmeasures (chargeunitmeasure) VALUES ('PIECE'), ('KG'), ('CBM'), ('CONTAINER');
