DELIMITER //
CREATE PROCEDURE SelectMarketingPipelineCampaigns(IN pUserID INT)
BEGIN
  SELECT m.CampaignID, m.ContactDate, m.ContactMode, m.CampaignStatus, m.CampaignStatusDetails, m.LastFollowupDate LastFollowUpDate, m.TypeOfJob,
    m.ContactModeDetails, m.NextContactDate, m.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientphone, '') clientphone, IFNULL(c.clientaddress, '') Clientaddress,
    IFNULL(c.clientcity, '') ClientCity, IFNULL(c.clientcountry, '') Clientcountry, IFNULL(c.clientemail, '') Clientemail, m.userid, IFNULL(u.username, '') UserName,
    IFNULL(e.employeeid, 0) EmployeeID, IFNULL(e.employeename, '') employeename, IFNULL(e.employeemiddlename, '') EmployeeMiddleName,
    IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.deptid, 0) DeptID, IFNULL(d.deptname, '') deptname,
    '' contactname, '' contactnumber, '' contactposition
  FROM marketingcampaigns m
    LEFT JOIN clients c ON c.ClientId = m.clientid
    LEFT JOIN users u ON u.userid = m.userid
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE m.userid = pUserID AND m.CampaignStatus <> 'CLOSED'
  ORDER BY m.NextContactDate;
END //
DELIMITER ;
