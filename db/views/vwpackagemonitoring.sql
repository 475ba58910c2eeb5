-- Each house with its master, consignee, the date its documents came in (the house's entry) and the records of its tracking stages (IDF, CCVR,
-- duty paid, compliance, shipping line, examination, delivery) that the tracking screens' stage pages read.
CREATE VIEW vwpackagemonitoring AS
SELECT IFNULL(p.packageid, 0) packageid, n.norrarixid, m.oceanmasterid OceanMasterId, m.ETA, m.Voyage, m.NoOfUnits,
  m.BillOfLading, m.BookingNumber, IFNULL(m.SailingDate, '2001-01-01') SailingDate,
  m.PortOfLoadingId loadingportid, IFNULL(lp.portname, '') loadingport,
  m.PortOfDischargeId, IFNULL(dp.portname, '') dischargeport,
  IFNULL(sl.shippinglinename, '') ShippinglineName, IFNULL(dsa.shippingagentname, '') destshipsagname,
  m.GrossWeight, m.Volume volume, IFNULL(fa.shippingagentname, '') Shipper, IFNULL(da.shippingagentname, '') dshippingagentname,
  m.Status, IFNULL(lt.terminalname, '') loadingterminalName, IFNULL(v.vesselname, '') vesselName,
  m.ContainerNumber, IFNULL(u.fullname, '') masteruser, m.masterStamp, m.Direction, m.SealNumber sealnumber,
  IFNULL(ct.containertypename, '') containertypename, ct.containertype, m.CEPSRotation cepsrotation,
  IFNULL(dt.terminalname, '') dischargeterminalname, m.RotationDate rotationdate, m.JobNumber jobNumber,
  m.JobType, m.BoxFileNo, m.DeclarationNumber, m.ContainerMix,
  n.HouseBillOfLading, n.trackingstatus TrackingStatus, n.ContainerStatus, n.Critical, n.ReferenceNumber,
  IFNULL(i.idfdatesubmitted, '2001-01-01') idfdatesubmitted, IFNULL(i.IDFRemarks, '') IDFRemarks,
  IFNULL(f.datereceived, '2001-01-01') datereceived, IFNULL(f.CCVRRemarks, '') CCVRRemarks, IFNULL(f.CCVRStatus, '') CCVRStatus,
  IFNULL(f.Petitioned, 0) Petitioned, f.DatePetitionResolved,
  n.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientcity, '') clientcity,
  IFNULL(c.clientemail, '') clientemail, IFNULL(c.clientphone, '') clientphone,
  IFNULL(p.description, n.JobDescription) description, IFNULL(p.packagetype, n.PackageType) packagetype,
  IFNULL(p.NoOfPkgs, n.NoOfPkgs) NoOfPkgs, p.Category, n.employeeid, n.stamp DateDocReceived,
  IFNULL(b.datedutypaid, '2001-01-01') DutyPaidDate, IFNULL(co.DeliveryOrderRequested, 0) DeliveryOrderRequested, IFNULL(co.scan, 2) ComplianceScan,
  IFNULL(ts.DORelease, 0) LineDORelease, ts.DemurrageDatePaid LineDemurragePaid, IFNULL(x.TerminalReleaseDate, '2001-01-01') ExamTerminalRelease,
  x.ExamDemurrageDatePaid ExamDemurragePaid, IFNULL(r.delivered, 0) HouseDelivered, IFNULL(r.datedelivered, '2001-01-01') HouseDateDelivered,
  r.DemurageDatePaid DelDemurragePaid, IFNULL(nb.DateReceived, DATE(m.masterStamp)) NewBLDateReceived,
  IFNULL(nb.DateFinalDocumentsReceived, '2001-01-01') NewBLDateFinalDocumentsReceived, IFNULL(nb.DateBLSentForIDF, '2001-01-01') NewBLDateSentForIDF,
  IFNULL(nb.BLStatus, '') NewBLStatus, IFNULL(nb.BLRemarks, '') NewBLRemarks
FROM norrarix n
JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
LEFT JOIN packages p ON p.norrarixid = n.norrarixid
LEFT JOIN clients c ON c.ClientId = n.clientid
LEFT JOIN ports lp ON lp.portid = m.PortOfLoadingId
LEFT JOIN ports dp ON dp.portid = m.PortOfDischargeId
LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
LEFT JOIN shippingagents da ON da.shippingagentid = m.DestinationAgentId
LEFT JOIN shippingagents dsa ON dsa.shippingagentid = m.DestShipsAgId
LEFT JOIN terminals lt ON lt.terminalid = m.LoadingTerminalId
LEFT JOIN terminals dt ON dt.terminalid = m.DischargeTerminalId
LEFT JOIN vessels v ON v.vesselid = m.VesselId
LEFT JOIN users u ON u.userid = m.UserId
LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
LEFT JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
LEFT JOIN trackingcompliance co ON co.norrarixid = n.norrarixid
LEFT JOIN trackingshippingline ts ON ts.norrarixid = n.norrarixid
LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
LEFT JOIN trackingnewblsreceived nb ON nb.Norrarixid = n.norrarixid;
