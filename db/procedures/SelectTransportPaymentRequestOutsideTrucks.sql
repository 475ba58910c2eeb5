DELIMITER //
-- The transport request's print (second page): each third party truck on the house BL with the number of its containers.
CREATE PROCEDURE SelectTransportPaymentRequestOutsideTrucks(IN pNorrarixID INT)
BEGIN
  SELECT k.RegistrationNo Trucks, COUNT(*) Outsidetrucks, n.HouseBillOfLading BillofLading
  FROM transportcontainertrucks k INNER JOIN norrarix n ON n.norrarixid = k.norrarixid
  WHERE k.norrarixid = pNorrarixID AND k.InsideTruck = 0 AND k.TruckID > 0
  GROUP BY k.RegistrationNo, n.HouseBillOfLading
  ORDER BY k.RegistrationNo;
END //
DELIMITER ;
