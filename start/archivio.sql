-- What the transfer reads besides its files (start/run.sh and the tests load it after db/schema.sql):
-- the suite's tables of regions and provinces (database ITBD2004TAB), the 740 parameters row (740_070)
-- and archive 001 already holding one declaration (VERDI GIUSEPPE), as an archive in use does.
CREATE DATABASE IF NOT EXISTS `ITBD2004TAB`;
CREATE TABLE IF NOT EXISTS `ITBD2004TAB`.`T130Regioni` (
  `PK_CodiceRegione` VARCHAR(3) NOT NULL PRIMARY KEY,
  `T130_NumeroRegione` VARCHAR(2),
  `T130_Descrizione` VARCHAR(40));
CREATE TABLE IF NOT EXISTS `ITBD2004TAB`.`T181Province` (
  `PK_CodiceProvincia` VARCHAR(2) NOT NULL PRIMARY KEY,
  `T181_Descrizione` VARCHAR(40),
  `T181_CodRegNum` VARCHAR(2),
  `T181_CodRegColl` VARCHAR(3));
REPLACE INTO `ITBD2004TAB`.`T130Regioni` VALUES ('EMR', '06', 'EMILIA ROMAGNA'), ('LAZ', '08', 'LAZIO'), ('LOM', '10', 'LOMBARDIA');
REPLACE INTO `ITBD2004TAB`.`T181Province` VALUES ('BO', 'BOLOGNA', '06', 'EMR'), ('RM', 'ROMA', '08', 'LAZ'), ('MI', 'MILANO', '10', 'LOM');
REPLACE INTO `BNSTUDIO-2025`.`740_070` (`ChiavePadre`, `GestAnagra`, `CheckConversione`, `F24SoloVers`) VALUES ('070', 1, 0, 0);
REPLACE INTO `BNSTUDIO-2025`.`740_001` (`KeyDic`, `KeyRagSoc`, `KeyCodFis`, `CodFis`, `Cognome`, `Nome`, `TipoDich`, `ImpDal`, `ImpAl`, `Sys_NumArc`)
  VALUES ('0001', 'VERDI GIUSEPPE', 'VRDGPP70C15F205N ', 'VRDGPP70C15F205N', 'VERDI', 'GIUSEPPE', 1, '20240101', '20241231', '001');
REPLACE INTO `BNSTUDIO-2025`.`740_088` (`ChiavePadre`, `ChiaveCustom`, `Sys_NumArc`, `Sys_NumDic`) VALUES ('0001', '088', '001', 1);
