DELIMITER //
-- Marketing, Delete Campaign: the campaign picked leaves the list, with its follow-up history.
CREATE PROCEDURE deletemarketingcampaign(IN pCampaignID INT)
BEGIN
  DELETE FROM marketingcampaignhistory WHERE CampaignID = pCampaignID;
  DELETE FROM marketingcampaigns WHERE CampaignID = pCampaignID;
END //
DELIMITER ;
