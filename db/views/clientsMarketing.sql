-- The clients the marketing screens read by id (Marketing, a campaign's client) are the company's clients.
CREATE VIEW clientsMarketing AS
SELECT * FROM clients;
