SELECT SecurityRoleKey, RoleCode, DisplayName FROM SecurityRoles ORDER BY DisplayName;
