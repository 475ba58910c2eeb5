DELIMITER //
-- Export Permit, Print Containers: the containers on a permit with their client, booking and packages.
CREATE PROCEDURE selectPermitContainersByID(IN pPermitID INT)
BEGIN
  SELECT p.permitNumber PermitNumber, IFNULL(sc.NoOfPkgs, 0) PackageQty, IFNULL(b.BookingNumber, '') BookingNumber, IFNULL(sc.containerNumber, '') containernumber,
    IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientname, '') clientname, IFNULL(sc.Description, '') packageDescription, p.CompanyCode
  FROM yardcontainers yc
    INNER JOIN exportpermits p ON p.exportPermitID = yc.ExportPermitID
    LEFT JOIN shipmentcontainers sc ON sc.shipmentcontainerid = yc.containerid
    LEFT JOIN bookings b ON b.bookingid = yc.BookID
    LEFT JOIN clients c ON c.ClientId = yc.ClientID
  WHERE yc.ExportPermitID = pPermitID AND pPermitID <> 0
  ORDER BY sc.containerNumber;
END //
DELIMITER ;
