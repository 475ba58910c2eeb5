-- logsticker.vb reads and deletes the sticker kinds through this name; the rows live in log_stickers.
CREATE VIEW logstickers AS SELECT stickerid, stickername AS stickerName FROM log_stickers;
