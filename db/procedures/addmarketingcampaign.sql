DELIMITER //
-- A marketing contact with a client (Marketing, Add New Campaign); the contact is also the first entry of the campaign's history.
CREATE PROCEDURE addmarketingcampaign(IN pCampaignStatus VARCHAR(50), IN pCampaignStatusDetails VARCHAR(1000), IN pclientid INT, IN pContactDate DATETIME,
  IN pContactMode VARCHAR(50), IN pContactModeDetails VARCHAR(255), IN pNextContactDate DATETIME, IN puserid INT, IN pLastFollowupDate DATETIME,
  IN pContactPersonID INT)
BEGIN
  INSERT INTO marketingcampaigns (CampaignStatus, CampaignStatusDetails, clientid, ContactDate, ContactMode, ContactModeDetails, NextContactDate, userid,
    LastFollowupDate, ContactPersonID)
  VALUES (IFNULL(pCampaignStatus, ''), IFNULL(pCampaignStatusDetails, ''), pclientid, pContactDate, IFNULL(pContactMode, ''), IFNULL(pContactModeDetails, ''),
    pNextContactDate, puserid, pLastFollowupDate, IFNULL(pContactPersonID, 0));
  INSERT INTO marketingcampaignhistory (CampaignID, CampaignStatus, CampaignStatusDetails, clientid, ContactDate, ContactMode, ContactModeDetails, NextContactDate,
    userid, LastFollowupDate, ContactPersonID, TypeOfJob)
  SELECT CampaignID, CampaignStatus, CampaignStatusDetails, clientid, ContactDate, ContactMode, ContactModeDetails, NextContactDate, userid, LastFollowupDate,
    ContactPersonID, TypeOfJob
  FROM marketingcampaigns WHERE CampaignID = LAST_INSERT_ID();
END //
DELIMITER ;
