-- The houses with their client under the name consignee (the given SQL joins clients on it and reads clients.clientid).
CREATE VIEW norrarixs AS
SELECT n.norrarixid, n.oceanmasterid, n.clientid consignee, n.notify, n.HouseBillOfLading, n.JobDescription, n.PackageType, n.NoOfPkgs, n.Units, n.weight, n.volume,
  n.notes, n.trackingstatus, n.ContainerStatus, n.Critical, n.ReferenceNumber, n.employeeid, n.userid, n.stamp, n.agentconsignee, n.agentnotify, n.ShowInManifest,
  n.ClientBLReference, n.FreightTerms, n.ConsignedToId
FROM norrarix n;
