-- Removes a client from the ineligible list.
DELETE FROM IneligibleClients WHERE IneligiblePersonKey = @IneligiblePersonKey;
