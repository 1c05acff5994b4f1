-- Stand-in for the maker's tables that MNRestaurant reads: the users (the ERP's view
-- vSeRootAndUsers, here a plain table), the POS types and the security levels.
CREATE TABLE vSeRootAndUsers (ID INT PRIMARY KEY, UserName VARCHAR(50), UserDisplayNameA VARCHAR(100), Images_ID INT);
CREATE TABLE posType (ID INT PRIMARY KEY, NameA VARCHAR(100));
CREATE TABLE SeLevels (ID INT PRIMARY KEY, NameA VARCHAR(100));
