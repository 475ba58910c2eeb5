DELIMITER //
CREATE PROCEDURE SelectShippingLineRelease(IN pitemid INT)
BEGIN
  SELECT s.norrarixid, IFNULL(s.ShippinglineReleaseDate, '2001-01-01') ShippinglineReleaseDate, s.Demurrage, s.DORelease, IFNULL(dc.currencysymbol, '') DemurrageCurrency,
    s.ShippinglineRemarks, s.DemurrageAmount, s.DemurragePaid, IFNULL(s.DemurrageDatePaid, '2001-01-01') DemurrageDatePaid, IFNULL(e.employeename, '') examEmployeename,
    IFNULL(e.employeelastname, '') examEmployeeLastname, IFNULL(e.employeemiddlename, '') examEmployeeMiddlename, s.ShippingLineCharges, IFNULL(sc.currencysymbol, '') ShippingLineCurrency,
    IFNULL(s.LineDateUpdated, '2001-01-01') LineDateUpdated, s.ShippingLineStatus, s.ShippinglineChargesPaid, s.DemurragePaidByConsignee, s.DemurragePaidByCompany
  FROM trackingshippingline s
  LEFT JOIN employees e ON e.employeeid = s.EmployeeID
  LEFT JOIN freightcurrencies dc ON dc.freightcurrencyid = s.DemurrageCurrencyID
  LEFT JOIN freightcurrencies sc ON sc.freightcurrencyid = s.ShippingLineCurrencyID
  WHERE s.norrarixid = pitemid;
END //
DELIMITER ;
