-- One setting's value.
SELECT SettingValue FROM Settings WHERE SettingKey = @SettingKey AND (@AppSetting IS NULL OR AppSetting = @AppSetting);
