CREATE TABLE warehousenumbers (
  warehousenumberid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  warehousenumber VARCHAR(50) NOT NULL
);
