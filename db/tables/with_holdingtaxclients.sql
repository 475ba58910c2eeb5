CREATE TABLE with_holdingtaxclients (
  clientId INT NOT NULL PRIMARY KEY
);
