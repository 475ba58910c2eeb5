DELIMITER //
-- Each contact and follow-up recorded on a marketing campaign, oldest first (Marketing, history of the campaign picked).
CREATE PROCEDURE SelectMarketingCampaignHistory(IN pCampaignID INT)
BEGIN
  SELECT m.CampaignID, m.ContactDate, m.ContactMode, m.CampaignStatus, m.CampaignStatusDetails, m.LastFollowupDate LastFollowUpDate, m.TypeOfJob,
    m.ContactModeDetails, m.NextContactDate, m.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientphone, '') clientphone, IFNULL(c.clientaddress, '') Clientaddress,
    IFNULL(c.clientcity, '') ClientCity, IFNULL(c.clientcountry, '') Clientcountry, IFNULL(c.clientemail, '') Clientemail, m.userid, IFNULL(u.username, '') UserName,
    IFNULL(e.employeeid, 0) EmployeeID, IFNULL(e.employeename, '') employeename, IFNULL(e.employeemiddlename, '') EmployeeMiddleName,
    IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.deptid, 0) DeptID, IFNULL(d.deptname, '') deptname,
    IFNULL(cp.contactname, '') contactname, IFNULL(cp.contactNumber, '') contactnumber, IFNULL(cp.contactposition, '') contactposition
  FROM marketingcampaignhistory m
    LEFT JOIN clients c ON c.ClientId = m.clientid
    LEFT JOIN users u ON u.userid = m.userid
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN clientcontactpersons cp ON cp.contactpersonid = m.ContactPersonID
  WHERE m.CampaignID = pCampaignID
  ORDER BY m.HistoryID;
END //
DELIMITER ;
