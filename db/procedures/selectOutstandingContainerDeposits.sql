DELIMITER //
-- The container deposits not yet refunded, for the deposit List report, oldest refund due date first.
CREATE PROCEDURE selectOutstandingContainerDeposits()
BEGIN
  SELECT IF(d.vendortype = 's', IFNULL(s.shippinglinename, ''), IFNULL(a.shippingagentname, '')) vendorname,
    IF(d.refundrequested, 'Yes', 'No') RefundRequested, IF(d.refundapproved, 'Yes', 'No') RefundApproved, IF(d.refunded, 'Yes', 'No') Refunded,
    d.refundduedate RefundDueDate, d.billoflading depositbilloflading, IFNULL(d.chequenumber, '') depositchequenumber, d.datepaid depositdatepaid,
    IFNULL(d.paymentmode, '') depositpaymode, d.amountpaid depositamount, IFNULL(d.refundamount, 0) refundamount, NULL refunddatepaid
  FROM companydeposits d
    LEFT JOIN shippinglines s ON d.vendortype = 's' AND s.shippinglineid = d.vendorid
    LEFT JOIN shippingagents a ON d.vendortype <> 's' AND a.shippingagentid = d.vendorid
  WHERE d.refunded = 0
  ORDER BY d.refundduedate, d.depositpaymentid;
END //
DELIMITER ;
