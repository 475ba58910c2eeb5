-- The marketing client search (client.searchclient1Marketing: New Client on Marketing) reads the company's clients.
CREATE VIEW VWclientsMarketing AS
SELECT * FROM clients;
