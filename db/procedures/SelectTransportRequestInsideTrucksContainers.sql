DELIMITER //
-- The transport request's print: each company truck on the house BL with the number of its containers it carries.
CREATE PROCEDURE SelectTransportRequestInsideTrucksContainers(IN pNorrarixID INT)
BEGIN
  SELECT k.RegistrationNo Trucks, COUNT(*) Insidetrucks, n.HouseBillOfLading BillofLading
  FROM transportcontainertrucks k INNER JOIN norrarix n ON n.norrarixid = k.norrarixid
  WHERE k.norrarixid = pNorrarixID AND k.InsideTruck = 1 AND k.TruckID > 0
  GROUP BY k.RegistrationNo, n.HouseBillOfLading
  ORDER BY k.RegistrationNo;
END //
DELIMITER ;
