CREATE TABLE employeeterminationreasons (
  reasonid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  terminationreason VARCHAR(150) NOT NULL
);
