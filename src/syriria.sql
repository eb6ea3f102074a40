-- Schema of the local database `syriria` (Login.connection2, My.Settings.syririalocalConnectionString:
-- 127.0.0.1:3305, root, no password).
-- Tables and columns are those the TableAdapters (src/syririaDataSetTableAdapters) and the forms'
-- local SQL use. Every DECIMAL is DECIMAL(20,4): the code gives no precision, and weights, prices
-- and rates all fit it. Every id is an AUTO_INCREMENT primary key that also takes explicit values
-- (GetData's sync inserts copy the server's ids). No foreign keys: the sync fills tables in any order.
-- No user rows: each user's row comes from the server (GetData, user sync) or is inserted by hand.
-- entry_date of contract, sales and shipment (NOT NULL) defaults to the insert time: GetData's
-- sync inserts of those tables leave it out. For the same reason a synced vendor, labor and
-- freight_cost row starts active (active 1) and a synced mutasi_header open (status 0), as the
-- forms' lists ask; Update Mutasi and Get Freight's active refresh still set what the server says.

CREATE DATABASE IF NOT EXISTS syriria DEFAULT CHARACTER SET utf8mb4;
USE syriria;

CREATE TABLE IF NOT EXISTS contract (
  contract_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  contract_type VARCHAR(1),
  po_no VARCHAR(50),
  contract_no VARCHAR(200),
  vendor_id INT,
  currency_id INT,
  exchange_rate DECIMAL(20,4),
  price DECIMAL(20,4),
  price_converted DECIMAL(20,4),
  quantity DECIMAL(20,4),
  adjustment DECIMAL(20,4),
  adjustment_date DATE,
  adjustment_acc INT,
  adjustment_notes VARCHAR(250),
  adjustment_ppn INT,
  payment_status TINYINT(1),
  contract_status TINYINT(1),
  invoice_status TINYINT(1),
  notes VARCHAR(200),
  company_id INT,
  entry_by INT,
  entry_date DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS customer (
  customer_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  customer_name VARCHAR(200),
  customer_address VARCHAR(500),
  npwp VARCHAR(100),
  npwp_name VARCHAR(200),
  bank_name VARCHAR(200),
  branch VARCHAR(200),
  account_no VARCHAR(100),
  beneficiary VARCHAR(200),
  swift_code VARCHAR(50),
  ppn_tax_id INT,
  pph_tax_id INT,
  ppn DECIMAL(20,4),
  pph DECIMAL(20,4),
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS freight (
  freight_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  freight_code VARCHAR(50),
  freight_supplier VARCHAR(200),
  freight_address VARCHAR(500),
  npwp VARCHAR(100),
  npwp_name VARCHAR(200),
  bank_name VARCHAR(200),
  branch VARCHAR(200),
  account_no VARCHAR(100),
  beneficiary VARCHAR(200),
  swift_code VARCHAR(50),
  ppn_tax_id INT,
  pph_tax_id INT,
  ppn DECIMAL(20,4),
  pph DECIMAL(20,4),
  active INT,
  freight_rule INT,
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS freight_cost (
  freight_cost_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  contract_pkhoa VARCHAR(100),
  freight_id INT,
  stockpile_id INT,
  vendor_id INT,
  currency_id INT,
  exchange_rate DECIMAL(20,4),
  price DECIMAL(20,4),
  price_converted DECIMAL(20,4),
  payment_notes VARCHAR(200),
  remarks VARCHAR(200),
  company_id INT,
  entry_by INT,
  entry_date DATETIME,
  modify_by INT,
  modify_date DATETIME,
  active INT DEFAULT 1
);

CREATE TABLE IF NOT EXISTS labor (
  labor_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  labor_name VARCHAR(200),
  labor_address VARCHAR(500),
  npwp VARCHAR(100),
  npwp_name VARCHAR(200),
  bank_name VARCHAR(200),
  branch VARCHAR(200),
  account_no VARCHAR(100),
  beneficiary VARCHAR(200),
  swift_code VARCHAR(50),
  ppn_tax_id INT,
  pph_tax_id INT,
  ppn DECIMAL(20,4),
  pph DECIMAL(20,4),
  active INT DEFAULT 1,
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS master_vessel (
  master_vessel_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vessel_name VARCHAR(400),
  entry_by INT,
  entry_date DATETIME
);

CREATE TABLE IF NOT EXISTS mutasi_header (
  mutasi_header_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  kode_mutasi VARCHAR(45),
  total DECIMAL(20,4),
  stockpile_from INT,
  stockpile_to INT,
  tanggal_mutasi DATE,
  keterangan TEXT,
  status TINYINT DEFAULT 0
);

CREATE TABLE IF NOT EXISTS sales (
  sales_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  sales_no VARCHAR(100),
  sales_date DATE,
  sales_type TINYINT(1),
  customer_id INT,
  stockpile_id INT,
  account_id INT,
  loading VARCHAR(200),
  destination VARCHAR(200),
  notes VARCHAR(200),
  currency_id INT,
  exchange_rate DECIMAL(20,4),
  price DECIMAL(20,4),
  price_converted DECIMAL(20,4),
  quantity DECIMAL(20,4),
  total_shipment INT,
  sales_status TINYINT,
  shipment_date DATE,
  bkp_jkp VARCHAR(200),
  barang VARCHAR(200),
  peb_fp_no VARCHAR(200),
  peb_fp_date DATE,
  company_id INT,
  entry_by INT,
  entry_date DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  sales_schedule_id INT,
  salesCode VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS shipment (
  shipment_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shipment_code VARCHAR(50),
  shipment_no VARCHAR(50),
  shipment_date DATE,
  sales_id INT,
  dp_amount DECIMAL(20,4),
  cogs_amount DECIMAL(20,4),
  invoice_amount DECIMAL(20,4),
  quantity DECIMAL(20,4),
  shipment_status TINYINT(1),
  payment_id INT,
  entry_by INT,
  entry_date DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE IF NOT EXISTS stockpile (
  stockpile_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  stockpile_code VARCHAR(3),
  stockpile_name VARCHAR(50),
  stockpile_address VARCHAR(100),
  freight_weight_rule TINYINT(1),
  curah_weight_rule TINYINT(1),
  active TINYINT(1),
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS stockpile_contract (
  stockpile_contract_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  stockpile_id INT,
  contract_id INT,
  quantity DECIMAL(20,4),
  entry_by INT,
  entry_date DATETIME
);

-- kirim_entry_date and terima_entry_date are milliseconds since 1970 (Timbang.3 reads them with
-- from_unixtime(kirim_entry_date/1000)); they hold 0, as do the entry_by columns, until the letter is
-- sent or received.
CREATE TABLE IF NOT EXISTS surattugas (
  idsurattugas INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_surattugas VARCHAR(45),
  stockpile_contract_id INT,
  vehicle_no VARCHAR(15) NOT NULL,
  vehicle_id INT,
  supir VARCHAR(45) NOT NULL,
  send_weight DECIMAL(20,4),
  status VARCHAR(15) NOT NULL,
  print INT,
  print_date DATETIME,
  pic_vendor VARCHAR(100),
  supplier_freight_id INT,
  tglkirim DATETIME,
  kirim_entry_by INT NOT NULL DEFAULT 0,
  kirim_entry_date BIGINT NOT NULL DEFAULT 0,
  tglterima DATETIME,
  terima_entry_by INT NOT NULL DEFAULT 0,
  terima_entry_date BIGINT NOT NULL DEFAULT 0,
  status_srtgs INT,
  month INT,
  year INT,
  stockpile_code VARCHAR(5),
  counter VARCHAR(15),
  note VARCHAR(50),
  notetext VARCHAR(450)
);

-- Weighings in the form of the server's `transaction` table: the first 50 columns of
-- transaction_timbangan, same names and types. Filled only by the procedure Transfer below.
CREATE TABLE IF NOT EXISTS `transaction` (
  transaction_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  slip_no VARCHAR(20),
  slip_retur VARCHAR(20),
  slip_upload INT,
  product_id INT,
  stockpile_contract_id INT,
  shipment_id INT,
  transaction_date DATE,
  loading_date DATE,
  vehicle_no VARCHAR(200),
  labor_id INT,
  unloading_cost_id INT,
  unloading_date DATE,
  handling_cost_id INT,
  freight_cost_id INT,
  permit_no VARCHAR(100),
  do_no VARCHAR(100),
  transaction_type TINYINT(1),
  vendor_id INT,
  send_weight DECIMAL(20,4),
  bruto_weight DECIMAL(20,4),
  tarra_weight DECIMAL(20,4),
  netto_weight DECIMAL(20,4),
  notes VARCHAR(200),
  driver VARCHAR(50),
  handling_quantity DECIMAL(20,4),
  freight_quantity DECIMAL(20,4),
  quantity DECIMAL(20,4),
  shrink DECIMAL(20,4),
  freight_price DECIMAL(20,4),
  unloading_price DECIMAL(20,4),
  unit_price DECIMAL(20,4),
  inventory_value DECIMAL(20,4),
  cust_tax_id INT,
  curah_tax_id INT,
  uc_tax_id INT,
  fc_tax_id INT,
  delivery_status TINYINT(1),
  block VARCHAR(4),
  payment_id INT,
  fc_payment_id INT,
  hc_payment_id INT,
  uc_payment_id INT,
  sync_status TINYINT(1),
  company_id INT,
  entry_by INT,
  entry_date DATETIME,
  modify_by INT,
  modify_date DATETIME,
  notim_status INT
);

-- Loading weighings (TimbangOut). sync: 0 = not yet sent, 1 = sent (GetData.sendDataloading).
CREATE TABLE IF NOT EXISTS transaction_loading (
  transaction_loading_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  bruto_weight INT,
  tara_weight INT,
  netto_weight INT,
  shipment_id INT,
  entry_by INT,
  entry_date DATETIME,
  truck_status INT,
  sync INT,
  vehicle_no VARCHAR(15),
  transaction_in DATETIME,
  transaction_out DATETIME,
  slip_out VARCHAR(50),
  driver VARCHAR(50),
  nl INT,
  pic_truck_loading VARCHAR(100)
);

-- Weighings (Timbang): truck_status 1 = weighed in, 2 = weighed out; sync_status 0 = not yet
-- sent, 1 = sent to the server (GetData.sendData). The weigh-in insert sets no sync_status, so it
-- starts at 0. company_id and notim_status, which the weighing's insert and update leave out,
-- default to 0: GetData.sendData writes both unquoted into its INSERT, where a NULL breaks it.
CREATE TABLE IF NOT EXISTS transaction_timbangan (
  transaction_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  slip_no VARCHAR(20),
  slip_retur VARCHAR(20),
  slip_upload INT,
  product_id INT,
  stockpile_contract_id INT,
  shipment_id INT,
  transaction_date DATE,
  loading_date DATE,
  vehicle_no VARCHAR(200),
  labor_id INT,
  unloading_cost_id INT,
  unloading_date DATE,
  handling_cost_id INT,
  freight_cost_id INT,
  permit_no VARCHAR(100),
  do_no VARCHAR(100),
  transaction_type TINYINT(1),
  vendor_id INT,
  send_weight DECIMAL(20,4),
  bruto_weight DECIMAL(20,4),
  tarra_weight DECIMAL(20,4),
  netto_weight DECIMAL(20,4),
  notes VARCHAR(200),
  driver VARCHAR(50),
  handling_quantity DECIMAL(20,4),
  freight_quantity DECIMAL(20,4),
  quantity DECIMAL(20,4),
  shrink DECIMAL(20,4),
  freight_price DECIMAL(20,4),
  unloading_price DECIMAL(20,4),
  unit_price DECIMAL(20,4),
  inventory_value DECIMAL(20,4),
  cust_tax_id INT,
  curah_tax_id INT,
  uc_tax_id INT,
  fc_tax_id INT,
  delivery_status TINYINT(1),
  block VARCHAR(4),
  payment_id INT,
  fc_payment_id INT,
  hc_payment_id INT,
  uc_payment_id INT,
  sync_status TINYINT(1) DEFAULT 0,
  company_id INT DEFAULT 0,
  entry_by INT,
  entry_date DATETIME,
  modify_by INT,
  modify_date DATETIME,
  notim_status INT DEFAULT 0,
  truck_status INT NOT NULL,
  counter VARCHAR(15),
  transaction_in DATETIME,
  transaction_out DATETIME,
  stockpile_id INT,
  slip VARCHAR(20) NOT NULL,
  mutasi_id INT,
  ss_id INT,
  pecah_slip INT,
  user_name VARCHAR(100),
  pic LONGBLOB,
  pic_truck LONGBLOB,
  pic_file_local VARCHAR(100),
  pic_truck_file_local VARCHAR(100)
);

-- Revision requests (Revisi, RevisiTiket). None of their inserts sets sync_status; both write
-- the request centrally before the local copy, so that copy starts as sent (1) and
-- GetData.sendDataRevised (which sends the rows with sync_status = 0) doesn't send it again.
CREATE TABLE IF NOT EXISTS transaction_timbangan_rev (
  transaction_rev_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  send_weight INT,
  bruto_weight INT,
  tara_weight INT,
  netto_weight INT,
  shrink INT,
  vehicle_no VARCHAR(10),
  driver VARCHAR(100),
  status INT,
  entry_by VARCHAR(100),
  entry_date DATETIME,
  note VARCHAR(500),
  reject_note VARCHAR(500),
  slip VARCHAR(30),
  sync_status INT DEFAULT 1,
  vendor_id VARCHAR(30),
  stockpile_contract_id VARCHAR(30),
  pecah_slip INT
);

CREATE TABLE IF NOT EXISTS unloading_cost (
  unloading_cost_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehicle_id INT,
  stockpile_id INT,
  currency_id INT,
  exchange_rate DECIMAL(20,4),
  price DECIMAL(20,4),
  price_converted DECIMAL(20,4),
  company_id INT,
  entry_by INT,
  entry_date DATETIME,
  modify_by INT,
  modify_date DATETIME
);

CREATE TABLE IF NOT EXISTS `user` (
  user_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  user_email VARCHAR(100),
  user_password VARCHAR(255),
  user_name VARCHAR(100),
  user_phone VARCHAR(50),
  active TINYINT(1),
  user_salt VARCHAR(255),
  stockpile_id INT,
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME,
  change_password INT,
  password2 VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS user_stockpile (
  user_stockpile_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  user_id INT,
  stockpile_id INT
);

CREATE TABLE IF NOT EXISTS vehicle (
  vehicle_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehicle_name VARCHAR(100),
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS vendor (
  vendor_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_code VARCHAR(50),
  vendor_name VARCHAR(200),
  vendor_address VARCHAR(500),
  npwp VARCHAR(100),
  npwp_name VARCHAR(200),
  bank_name VARCHAR(200),
  branch VARCHAR(200),
  account_no VARCHAR(100),
  beneficiary VARCHAR(200),
  swift_code VARCHAR(50),
  ppn_tax_id INT,
  pph_tax_id INT,
  ppn DECIMAL(20,4),
  pph DECIMAL(20,4),
  active INT DEFAULT 1,
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS vendor_handling (
  vendor_handling_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_handling_code VARCHAR(50),
  vendor_handling_name VARCHAR(200),
  vendor_handling_address VARCHAR(500),
  npwp VARCHAR(100),
  npwp_name VARCHAR(200),
  bank_name VARCHAR(200),
  branch VARCHAR(200),
  account_no VARCHAR(100),
  beneficiary VARCHAR(200),
  swift_code VARCHAR(50),
  ppn_tax_id INT,
  pph_tax_id INT,
  ppn DECIMAL(20,4),
  pph DECIMAL(20,4),
  active INT,
  vendor_handling_rule INT,
  entry_by INT,
  entry_date DATETIME,
  sync_by INT,
  sync_date DATETIME
);

CREATE TABLE IF NOT EXISTS vendor_handling_cost (
  handling_cost_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_handling_id INT,
  stockpile_id INT,
  vendor_id INT,
  currency_id INT,
  exchange_rate DECIMAL(20,4),
  price DECIMAL(20,4),
  price_converted DECIMAL(20,4),
  payment_notes VARCHAR(200),
  remarks VARCHAR(200),
  company_id INT,
  entry_by INT,
  entry_date DATETIME,
  modify_by INT,
  modify_date DATETIME
);

-- Scale port settings: Timbang (id_opt 1) and TimbangOut (id_opt 2) read com (serial port name)
-- and br (baud rate); Login writes the detected port into com.
CREATE TABLE IF NOT EXISTS option_timbangan (
  id_opt INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  com VARCHAR(50),
  br INT
);

INSERT IGNORE INTO option_timbangan (id_opt, com, br) VALUES
  (1, '/dev/ttyS0', 9600),
  (2, '/dev/ttyS0', 9600);

-- Transfer: called by GetData's upload button right after the pending weighings were sent to the
-- server and marked sync_status = 1 (transaction_timbanganTableAdapter.TransferTransactionTimbangan).
-- The local `transaction` table has the server's `transaction` form (the first 50 columns of
-- transaction_timbangan) and nothing else writes to it; no form reads it, they all read
-- transaction_timbangan (trx, trx2, Report, Foto_DO, Revisi, the tickets). So Transfer copies each
-- sent, weighed-out weighing into `transaction` under the same transaction_id, once; it deletes
-- nothing, so the reports, reprints and revisions still find the weighing in transaction_timbangan.
-- Calling it again copies only the weighings sent since.
DROP PROCEDURE IF EXISTS `Transfer`;
DELIMITER //
CREATE PROCEDURE `Transfer`()
BEGIN
  INSERT INTO `transaction` (transaction_id, slip_no, slip_retur, slip_upload, product_id,
    stockpile_contract_id, shipment_id, transaction_date, loading_date, vehicle_no, labor_id,
    unloading_cost_id, unloading_date, handling_cost_id, freight_cost_id, permit_no, do_no,
    transaction_type, vendor_id, send_weight, bruto_weight, tarra_weight, netto_weight, notes,
    driver, handling_quantity, freight_quantity, quantity, shrink, freight_price, unloading_price,
    unit_price, inventory_value, cust_tax_id, curah_tax_id, uc_tax_id, fc_tax_id, delivery_status,
    block, payment_id, fc_payment_id, hc_payment_id, uc_payment_id, sync_status, company_id,
    entry_by, entry_date, modify_by, modify_date, notim_status)
  SELECT t.transaction_id, t.slip_no, t.slip_retur, t.slip_upload, t.product_id,
    t.stockpile_contract_id, t.shipment_id, t.transaction_date, t.loading_date, t.vehicle_no, t.labor_id,
    t.unloading_cost_id, t.unloading_date, t.handling_cost_id, t.freight_cost_id, t.permit_no, t.do_no,
    t.transaction_type, t.vendor_id, t.send_weight, t.bruto_weight, t.tarra_weight, t.netto_weight, t.notes,
    t.driver, t.handling_quantity, t.freight_quantity, t.quantity, t.shrink, t.freight_price, t.unloading_price,
    t.unit_price, t.inventory_value, t.cust_tax_id, t.curah_tax_id, t.uc_tax_id, t.fc_tax_id, t.delivery_status,
    t.block, t.payment_id, t.fc_payment_id, t.hc_payment_id, t.uc_payment_id, t.sync_status, t.company_id,
    t.entry_by, t.entry_date, t.modify_by, t.modify_date, t.notim_status
  FROM transaction_timbangan t
  WHERE t.sync_status = 1 AND t.truck_status = 2
    AND NOT EXISTS (SELECT 1 FROM `transaction` x WHERE x.transaction_id = t.transaction_id);
END //
DELIMITER ;
