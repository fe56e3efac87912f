-- Stand-in for the maker's online registration database (MySQL on the web), loaded into a local
-- MariaDB by stubs/webdb/start.sh. Columns in the order the forms read them (the id first).
-- A subscription is inactive until the maker (here: only a test's own call) activates it.
CREATE TABLE IF NOT EXISTS `schools` (
  `id` INT AUTO_INCREMENT PRIMARY KEY,
  `school_n` VARCHAR(255), `almarhala` VARCHAR(255), `Banin_bnaT` VARCHAR(255), `number_school` VARCHAR(255),
  `mobile` VARCHAR(20), `City` VARCHAR(50), `manager` VARCHAR(255), `date_in_register` VARCHAR(255),
  `status` TINYINT(1) NOT NULL DEFAULT 0, `created_at` DATETIME
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS `school_apps` (
  `id` INT AUTO_INCREMENT PRIMARY KEY,
  `App_Name` VARCHAR(255), `school_id` INT, `App_id` INT, `date_in_register` VARCHAR(255), `Subscrip_date_end` VARCHAR(255),
  `status_actived` TINYINT(1) NOT NULL DEFAULT 0, `AddDevices` INT NOT NULL DEFAULT 1, `app_price` VARCHAR(50), `created_at` DATETIME
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS `school_devices` (
  `id` INT AUTO_INCREMENT PRIMARY KEY,
  `device_name` VARCHAR(255), `pc_code` VARCHAR(255), `active_code` VARCHAR(255), `school_id` INT, `school_apps_id` INT, `created_at` DATETIME
) DEFAULT CHARSET=utf8mb4;
