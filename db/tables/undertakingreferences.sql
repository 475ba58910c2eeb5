CREATE TABLE undertakingreferences (
  Reference VARCHAR(50) NOT NULL
);
INSERT INTO undertakingreferences (Reference) VALUES ('1');
