-- Schema of database projectleather: the tables and columns that the TableAdapters
-- (ds_report, ds_report_material, projectleatherDataSet) and the forms' SQL use.
-- Loaded by db/setup.sh; the first account is admin / admin1234 (status admin). Passwords are kept
-- as code.hash_password makes them: a salt and a PBKDF2 hash.
CREATE DATABASE IF NOT EXISTS projectleather CHARACTER SET utf8mb4 COLLATE utf8mb4_unicode_ci;
USE projectleather;

CREATE TABLE IF NOT EXISTS customer (
  customer_id varchar(4) NOT NULL PRIMARY KEY,
  customer_sname varchar(10) NOT NULL,
  customer_name varchar(80) NOT NULL,
  customer_add varchar(250) NOT NULL,
  customer_tel varchar(10) NOT NULL,
  -- the forms' searches name this column; INVISIBLE keeps it out of SELECT *, whose
  -- grids have one title for each of the five columns above
  customer_member varchar(50) INVISIBLE
);

CREATE TABLE IF NOT EXISTS product (
  product_id varchar(20) NOT NULL PRIMARY KEY,
  product_name varchar(200) NOT NULL,
  product_price float NOT NULL,
  product_balance int NOT NULL DEFAULT 0,
  product_pic longblob NOT NULL
);

CREATE TABLE IF NOT EXISTS sale (
  sale_id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  sale_full_id varchar(20) NOT NULL,
  product_id varchar(20) NOT NULL,
  product_name varchar(200) NOT NULL,
  product_balance varchar(20) NOT NULL,
  product_total float NOT NULL,
  user_id varchar(20) NOT NULL,
  customer_name varchar(200) NOT NULL,
  date_sale date NOT NULL,
  vat float NOT NULL
);

CREATE TABLE IF NOT EXISTS `user` (
  user_id varchar(20) NOT NULL PRIMARY KEY,
  user_member varchar(13) NOT NULL,
  user_fname varchar(50) NOT NULL,
  user_name varchar(50),
  user_add text,
  user_tel varchar(20),
  user_username varchar(50),
  user_password varchar(100),
  user_status char(20) NOT NULL
);

CREATE TABLE IF NOT EXISTS add_stock (
  add_stock_full_id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  add_stock_id varchar(20) NOT NULL,
  add_stock_product_id varchar(20) NOT NULL,
  add_stock_name varchar(100) NOT NULL,
  add_stock_price varchar(20) NOT NULL,
  add_stock_balance varchar(20) NOT NULL,
  add_stock_order varchar(20) NOT NULL,
  add_stock_date date NOT NULL
);

CREATE TABLE IF NOT EXISTS add_receive (
  receive_id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  stock_id varchar(20) NOT NULL,
  product_id varchar(20) NOT NULL,
  product_name varchar(100) NOT NULL,
  receive_order varchar(20) NOT NULL,
  date_receive date NOT NULL
);

CREATE TABLE IF NOT EXISTS cancel (
  cancel_id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  cancel_full_id varchar(20) NOT NULL,
  cancel_sale_full_id varchar(20) NOT NULL,
  cancel_product_id varchar(20) NOT NULL,
  cancel_product_name varchar(100) NOT NULL,
  cancel_balance varchar(20) NOT NULL,
  cancel_unit varchar(20) NOT NULL,
  cancel_full_price varchar(20) NOT NULL,
  cancel_customername varchar(50) NOT NULL,
  cancel_user_name varchar(50) NOT NULL,
  cancel_note varchar(200) NOT NULL,
  cancel_date date NOT NULL
);

CREATE TABLE IF NOT EXISTS material (
  material_id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  material_full_id varchar(20) NOT NULL,
  material_name varchar(100) NOT NULL,
  material_order varchar(20) NOT NULL,
  material_price varchar(20) NOT NULL,
  material_date date NOT NULL
);

-- The hash of admin1234, for the first account.
SET @admin_password = 'laa6ccjB4Jo8rzVCwmxfXg==:DshgOQ0CwDayTXbepYT2JqEyw90Iyv6WHLfzla7fPUA=';
INSERT IGNORE INTO `user` (user_id, user_member, user_fname, user_name, user_add, user_tel, user_username, user_password, user_status)
VALUES ('0001', '1101700230708', 'ผู้ดูแล', 'ระบบ', '-', '0000000000', 'admin', @admin_password, 'admin');

-- A database loaded before passwords were hashed: the column is widened and the first account's
-- plain admin1234 becomes its hash. Other plain passwords no longer log in until reset on frm_user.
ALTER TABLE `user` MODIFY user_password varchar(100);
UPDATE `user` SET user_password = @admin_password WHERE user_id = '0001' AND user_password = 'admin1234';
