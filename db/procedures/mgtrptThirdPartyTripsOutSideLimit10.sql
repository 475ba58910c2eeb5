DELIMITER //
CREATE PROCEDURE mgtrptThirdPartyTripsOutSideLimit10(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- Container trips of the 10 busiest outside trucks delivered in the period, by truck (registration number); TEU = 20FT + 2 x 40FT.
  SELECT tt.RegistrationNo CarNumber, SUM(sc.containertype LIKE '40%') F40FT, SUM(sc.containertype LIKE '20%') T20FT, SUM(IF(sc.containertype LIKE '40%', 2, IF(sc.containertype LIKE '20%', 1, 0))) TEU,
    MAX(r.datedelivered) DatePaid, COUNT(*) NoOfTrips, SUM(sc.containertype NOT LIKE '20%' AND sc.containertype NOT LIKE '40%') LCL
  FROM transportcontainertrucks tt
    INNER JOIN shipmentcontainers sc ON sc.shipmentcontainerid = tt.ContainerID
    INNER JOIN trackingrelease r ON r.norrarixid = tt.norrarixid
  WHERE tt.InsideTruck = 0 AND DATE(r.datedelivered) BETWEEN pdatefrom AND pdateto
  GROUP BY tt.RegistrationNo
  ORDER BY NoOfTrips DESC
  LIMIT 10;
END //
DELIMITER ;
