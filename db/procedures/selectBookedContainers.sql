DELIMITER //
CREATE PROCEDURE selectBookedContainers()
BEGIN
  SELECT sc.shipmentcontainerid containerid, sc.containerNumber, sc.containerStatus, sc.containertype, sc.grossWeight, sc.volume, sc.sealNumber Sealnumber,
    sc.LogID logID, IFNULL(om.BillOfLading, '') Billoflading, IFNULL(yc.DateIn, NOW()) DateBooked, IFNULL(yc.YardID, 0) YardID,
    IFNULL(sa.shippingagentname, '') shippingagentname
  FROM shipmentcontainers sc
    INNER JOIN yardcontainers yc ON yc.containerid = sc.shipmentcontainerid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = sc.oceanmasterid
    LEFT JOIN companyyards y ON y.yardID = yc.YardID
    LEFT JOIN shippingagents sa ON sa.shippingagentid = y.shippingagentID
  ORDER BY yc.DateIn DESC;
END //
DELIMITER ;
