DELIMITER //
-- A follow-up of a marketing campaign (Marketing, Update Campaign): the campaign takes the new values and the follow-up is added to its history.
CREATE PROCEDURE editmarketingcampaign(IN pCampaignID INT, IN pCampaignStatus VARCHAR(50), IN pContactMode VARCHAR(50), IN pCampaignStatusDetails VARCHAR(1000),
  IN pclientid INT, IN pContactDate DATETIME, IN puserid INT, IN pContactModeDetails VARCHAR(255), IN pLastFollowUpDate DATETIME, IN pNextContactDate DATETIME,
  IN pContactPersonID INT)
BEGIN
  UPDATE marketingcampaigns SET CampaignStatus = IFNULL(pCampaignStatus, ''), ContactMode = IFNULL(pContactMode, ''),
    CampaignStatusDetails = IFNULL(pCampaignStatusDetails, ''), clientid = pclientid, ContactDate = pContactDate, userid = puserid,
    ContactModeDetails = IFNULL(pContactModeDetails, ''), LastFollowupDate = pLastFollowUpDate, NextContactDate = pNextContactDate,
    ContactPersonID = IFNULL(pContactPersonID, 0)
  WHERE CampaignID = pCampaignID;
  INSERT INTO marketingcampaignhistory (CampaignID, CampaignStatus, CampaignStatusDetails, clientid, ContactDate, ContactMode, ContactModeDetails, NextContactDate,
    userid, LastFollowupDate, ContactPersonID, TypeOfJob)
  SELECT CampaignID, CampaignStatus, CampaignStatusDetails, clientid, ContactDate, ContactMode, ContactModeDetails, NextContactDate, userid, LastFollowupDate,
    ContactPersonID, TypeOfJob
  FROM marketingcampaigns WHERE CampaignID = pCampaignID;
END //
DELIMITER ;
