DELIMITER //
CREATE PROCEDURE mgtrptThirdPartyTripsInsideByMonth(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- Container trips of company (inside) trucks delivered in the period, by truck (registration number); TEU = 20FT + 2 x 40FT. By month and truck.
  SELECT SUM(sc.containertype LIKE '40%') F40FT, SUM(sc.containertype LIKE '20%') T20FT, SUM(IF(sc.containertype LIKE '40%', 2, IF(sc.containertype LIKE '20%', 1, 0))) TEU,
    MAX(r.datedelivered) DatePaid, COUNT(*) NoOfTrips, SUM(sc.containertype NOT LIKE '20%' AND sc.containertype NOT LIKE '40%') LCL,
    MONTHNAME(MIN(r.datedelivered)) TripMonth, MONTH(MIN(r.datedelivered)) TripMonthID, tt.RegistrationNo Carnumber
  FROM transportcontainertrucks tt
    INNER JOIN shipmentcontainers sc ON sc.shipmentcontainerid = tt.ContainerID
    INNER JOIN trackingrelease r ON r.norrarixid = tt.norrarixid
  WHERE tt.InsideTruck = 1 AND DATE(r.datedelivered) BETWEEN pdatefrom AND pdateto
  GROUP BY YEAR(r.datedelivered), MONTH(r.datedelivered), tt.RegistrationNo
  ORDER BY MIN(r.datedelivered), Carnumber;
END //
DELIMITER ;
