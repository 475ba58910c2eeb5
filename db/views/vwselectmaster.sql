-- A master bill of lading by its id with its number of units (the containers screen reads these).
CREATE VIEW vwselectmaster AS
SELECT m.oceanmasterid OceanMasterId, m.BillOfLading, m.NoOfUnits, m.JobNumber, m.ContainerNumber, m.ETA, m.Direction, m.JobType
FROM oceanmasters m;
