-- Clients that other (non-freight) income can be received from: the clients of the company.
CREATE VIEW otherincomeclients AS SELECT ClientId AS clientid, clientname FROM clients;
