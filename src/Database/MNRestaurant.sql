-- MNRestaurant's own schema (MariaDB dialect).
CREATE TABLE rstRestaurant (ID INT AUTO_INCREMENT PRIMARY KEY, NameA VARCHAR(100));
CREATE TABLE rstSection (ID INT AUTO_INCREMENT PRIMARY KEY, rstRestaurant_ID INT NOT NULL, NameA VARCHAR(100));
CREATE TABLE rstTable (ID INT AUTO_INCREMENT PRIMARY KEY, rstSection_ID INT NOT NULL, Number INT);

CREATE TABLE rstDeviceProfile (ID INT AUTO_INCREMENT PRIMARY KEY, Code VARCHAR(20) NOT NULL, NameA VARCHAR(100),
  NameE VARCHAR(100), Imie VARCHAR(50), Password VARCHAR(50), SeUsers_ID INT, posType_ID INT, Remarks VARCHAR(255), isStop BIT);
CREATE VIEW vrrstDeviceProfile AS SELECT ID AS rstdpID, Code AS rstdpCode, NameA AS rstdpNameA, NameE AS rstdpNameE,
  Imie AS rstdpImie, Password AS rstdpPassword, SeUsers_ID AS rstdpSeUsers_ID, posType_ID AS rstdpposType_ID,
  Remarks AS rstdpRemarks, isStop AS rstdpisStop FROM rstDeviceProfile;

CREATE TABLE rstDeviceProfileSection (ID INT AUTO_INCREMENT PRIMARY KEY, rstDeviceProfile_id INT NOT NULL, Section_ID INT,
  TableNumbers VARCHAR(100), FromDateTime DATETIME, ToDateTime DATETIME, isStop BIT, Remarks VARCHAR(255), RowOrder INT);
CREATE VIEW vrrstDeviceProfileSection AS SELECT ID AS rstdpsID, rstDeviceProfile_id AS rstdpsrstDeviceProfile_id,
  Section_ID AS rstdpsSection_ID, TableNumbers AS rstdpsTableNumbers, FromDateTime AS rstdpsFromDateTime,
  ToDateTime AS rstdpsToDateTime, isStop AS rstdpsisStop, Remarks AS rstdpsRemarks, RowOrder AS rstdpsRowOrder
  FROM rstDeviceProfileSection;

CREATE TABLE rstTableActionType (ID INT AUTO_INCREMENT PRIMARY KEY, NameA VARCHAR(100), Color INT);
CREATE TABLE rstTableAction (ID INT AUTO_INCREMENT PRIMARY KEY, Code INT, rstTable_ID INT, rstTableActionType_ID INT,
  EditDate DATETIME, ActionDate DATETIME, Duration TIME, SeLevels_ID INT, Address VARCHAR(255));

-- The table actions that pass every filter; a NULL filter passes all. ActionTypes and SeLevels
-- are lists of IDs joined by commas; Address matches a part of the address.
DELIMITER //
CREATE PROCEDURE sprHandleTableAction(FromCode INT, ToCode INT, FromEditDate DATE, ToEditDate DATE,
  FromEditTime TIME, ToEditTime TIME, Table_ID INT, ActionTypes VARCHAR(1000), Color INT,
  FromActionDate DATE, ToActionDate DATE, FromActionTime TIME, ToActionTime TIME,
  FromDuration TIME, ToDuration TIME, SeLevels VARCHAR(1000), Address VARCHAR(255))
SELECT ta.ID AS rsttaID, ta.Code AS rsttaCode, ta.rstTable_ID AS rsttaTable_ID,
  ta.rstTableActionType_ID AS rsttaTableActionType_ID, tat.Color AS rsttaColor, DATE(ta.EditDate) AS rsttaEditDate,
  TIME(ta.EditDate) AS rsttaEditTime, DATE(ta.ActionDate) AS rsttaActionDate, TIME(ta.ActionDate) AS rsttaActionTime,
  ta.Duration AS rsttaDuration, ta.SeLevels_ID AS rsttaSeLevels_ID, l.NameA AS rsttaSeLevelName, ta.Address AS rsttaAddress
FROM rstTableAction ta
  LEFT JOIN rstTableActionType tat ON tat.ID = ta.rstTableActionType_ID
  LEFT JOIN SeLevels l ON l.ID = ta.SeLevels_ID
WHERE (FromCode IS NULL OR ta.Code >= FromCode) AND (ToCode IS NULL OR ta.Code <= ToCode)
  AND (FromEditDate IS NULL OR DATE(ta.EditDate) >= FromEditDate) AND (ToEditDate IS NULL OR DATE(ta.EditDate) <= ToEditDate)
  AND (FromEditTime IS NULL OR TIME(ta.EditDate) >= FromEditTime) AND (ToEditTime IS NULL OR TIME(ta.EditDate) <= ToEditTime)
  AND (Table_ID IS NULL OR ta.rstTable_ID = Table_ID)
  AND (ActionTypes IS NULL OR FIND_IN_SET(ta.rstTableActionType_ID, ActionTypes) > 0)
  AND (Color IS NULL OR tat.Color = Color)
  AND (FromActionDate IS NULL OR DATE(ta.ActionDate) >= FromActionDate) AND (ToActionDate IS NULL OR DATE(ta.ActionDate) <= ToActionDate)
  AND (FromActionTime IS NULL OR TIME(ta.ActionDate) >= FromActionTime) AND (ToActionTime IS NULL OR TIME(ta.ActionDate) <= ToActionTime)
  AND (FromDuration IS NULL OR ta.Duration >= FromDuration) AND (ToDuration IS NULL OR ta.Duration <= ToDuration)
  AND (SeLevels IS NULL OR FIND_IN_SET(ta.SeLevels_ID, SeLevels) > 0)
  AND (Address IS NULL OR ta.Address LIKE CONCAT('%', Address, '%'))
ORDER BY ta.Code //
DELIMITER ;
