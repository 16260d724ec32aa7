INSERT OR REPLACE INTO MonitorFindings (SessionKey, CategoryKey, SeverityKey) VALUES (@SessionKey, @CategoryKey, @SeverityKey);
