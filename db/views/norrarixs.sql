CREATE VIEW norrarixs AS
SELECT n.*, n.clientid consignee
FROM norrarix n;
