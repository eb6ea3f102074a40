-- Stand-in for the central server's database `evbezo_inventory` (reached by the program through
-- the SSH tunnel as Login.connection / Login.connection3). The real server's schema is not part of
-- this project; these are only the tables and columns that the program's central SQL names, and
-- the columns GetData reads from central rows (select *) to copy them into the local database.
-- Loaded by stubs/central/start into a new datadir. No data rows.

CREATE DATABASE IF NOT EXISTS evbezo_inventory;
USE evbezo_inventory;

-- Surat tugas (delivery letters): GetData.syncSuratTugas, Timbang.3 Button2, Timbang.5 Button8.
CREATE TABLE IF NOT EXISTS surattugas (
  idsurattugas INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_surattugas VARCHAR(45),
  stockpile_contract_id INT,
  vehicle_no VARCHAR(15),
  supir VARCHAR(45),
  send_weight DECIMAL(20,4),
  status VARCHAR(15),
  print INT,
  kirim_entry_by INT NOT NULL DEFAULT 0,
  kirim_entry_date BIGINT NOT NULL DEFAULT 0,          -- milliseconds since the epoch
  terima_entry_by INT NOT NULL DEFAULT 0,
  terima_entry_date BIGINT NOT NULL DEFAULT 0,
  status_srtgs INT,
  month INT,
  year INT,
  stockpile_code VARCHAR(5),
  counter VARCHAR(15),
  note VARCHAR(50),
  notetext VARCHAR(450),
  KEY (counter)
);

CREATE TABLE IF NOT EXISTS contract (
  contract_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  contract_type VARCHAR(1),
  po_no VARCHAR(50),
  contract_no VARCHAR(200),
  vendor_id INT
);

CREATE TABLE IF NOT EXISTS stockpile_contract (
  stockpile_contract_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  stockpile_id INT,
  contract_id INT,
  quantity DECIMAL(20,4)
);

CREATE TABLE IF NOT EXISTS vendor (
  vendor_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_code VARCHAR(50),
  vendor_name VARCHAR(200)
);

-- Timbang.3 reads vendor_portal (= 1 stops the weighing form).
CREATE TABLE IF NOT EXISTS stockpile (
  stockpile_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  stockpile_code VARCHAR(3),
  stockpile_name VARCHAR(50),
  vendor_portal TINYINT NOT NULL DEFAULT 0
);

CREATE TABLE IF NOT EXISTS freight (
  freight_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  freight_code VARCHAR(50),
  freight_supplier VARCHAR(200),
  pph_tax_id INT,
  active INT
);

CREATE TABLE IF NOT EXISTS freight_cost (
  freight_cost_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  freight_id INT,
  stockpile_id INT,
  vendor_id INT,
  active INT
);

CREATE TABLE IF NOT EXISTS labor (
  labor_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  labor_name VARCHAR(200),
  pph_tax_id INT
);

CREATE TABLE IF NOT EXISTS vehicle (
  vehicle_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehicle_name VARCHAR(100)
);

-- price is INT: GetData.syncUnloadingCost hands it to a Nullable(Of Integer) parameter, which
-- takes a boxed Int32 only.
CREATE TABLE IF NOT EXISTS unloading_cost (
  unloading_cost_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehicle_id INT,
  stockpile_id INT,
  currency_id INT,
  price INT
);

CREATE TABLE IF NOT EXISTS vendor_handling (
  vendor_handling_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_handling_code VARCHAR(50),
  vendor_handling_name VARCHAR(200),
  pph_tax_id INT,
  active INT,
  vendor_handling_rule INT
);

CREATE TABLE IF NOT EXISTS vendor_handling_cost (
  handling_cost_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_handling_id INT,
  stockpile_id INT,
  vendor_id INT
);

-- Column order kept as in the program's user table: Login.loginSsh reads reader(0) as user_id
-- and reader(3) as user_name.
CREATE TABLE IF NOT EXISTS `user` (
  user_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  user_email VARCHAR(100),
  user_password VARCHAR(255),
  user_name VARCHAR(100),
  user_phone VARCHAR(50),
  active TINYINT(1),
  user_salt VARCHAR(255),
  stockpile_id INT
);

CREATE TABLE IF NOT EXISTS user_stockpile (
  user_stockpile_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  user_id INT,
  stockpile_id INT
);

CREATE TABLE IF NOT EXISTS shipment (
  shipment_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shipment_code VARCHAR(50),
  shipment_no VARCHAR(50),
  sales_id INT,
  shipment_status TINYINT(1)
);

CREATE TABLE IF NOT EXISTS sales (
  sales_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  sales_no VARCHAR(100),
  stockpile_id INT,
  salesCode VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS mutasi_header (
  mutasi_header_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  kode_mutasi VARCHAR(45),
  total DECIMAL(20,4),
  stockpile_from INT,
  stockpile_to INT,
  tanggal_mutasi DATE,
  keterangan TEXT,
  status TINYINT
);

CREATE TABLE IF NOT EXISTS master_vessel (
  master_vessel_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vessel_name VARCHAR(400)
);

-- The central stock transactions; t_timbangan is the transaction_timbangan row it came from.
-- Revisi/RevisiTiket refuse a revision when such a row has notim_status = 0.
CREATE TABLE IF NOT EXISTS `transaction` (
  transaction_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  t_timbangan INT,
  notim_status INT,
  KEY (t_timbangan)
);

-- Uploads of GetData.sendData. The central table names the mutation mutasi_header_id (local:
-- mutasi_id).
CREATE TABLE IF NOT EXISTS transaction_timbangan (
  transaction_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  stockpile_contract_id INT,
  transaction_date DATE,
  loading_date DATE,
  vehicle_no VARCHAR(200),
  labor_id INT,
  unloading_cost_id INT,
  freight_cost_id INT,
  permit_no VARCHAR(100),
  transaction_type TINYINT(1),
  vendor_id INT,
  send_weight DECIMAL(20,4),
  bruto_weight DECIMAL(20,4),
  tarra_weight DECIMAL(20,4),
  netto_weight DECIMAL(20,4),
  notes VARCHAR(200),
  driver VARCHAR(50),
  handling_quantity DECIMAL(20,4),
  quantity DECIMAL(20,4),
  shrink DECIMAL(20,4),
  delivery_status TINYINT(1),
  block VARCHAR(4),
  sync_status TINYINT(1),
  company_id INT,
  entry_by INT,
  entry_date DATETIME,
  notim_status INT,
  truck_status INT,
  counter VARCHAR(15),
  transaction_in DATETIME,
  transaction_out DATETIME,
  stockpile_id INT,
  slip VARCHAR(20) NOT NULL,
  mutasi_header_id INT,
  pecah_slip INT,
  ss_id INT,
  user_name VARCHAR(100),
  KEY (slip)
);

-- Revision requests: GetData.sendDataRevised, Revisi, RevisiTiket. vendor_id and
-- stockpile_contract_id arrive as quoted strings (possibly empty), hence VARCHAR.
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
  slip VARCHAR(30),
  vendor_id VARCHAR(30),
  stockpile_contract_id VARCHAR(30),
  pecah_slip INT
);

-- Uploads of GetData.sendDataloading; read by ReportLoading and ReportOut.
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
  nl INT
);

-- Queue tickets from the gate (Timbang.6, ss.id = the scanned code) and the vendor portal's
-- contract/vehicle tables they join.
CREATE TABLE IF NOT EXISTS scan_security (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_delivery VARCHAR(50),
  no_urut INT,
  contract_vehicle_id INT,
  no_polisi VARCHAR(15),
  driver VARCHAR(50),
  send_weight DECIMAL(20,4)
);

CREATE TABLE IF NOT EXISTS contract_vehicle (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vendor_vehicle_id INT,
  vendor_contract_id INT
);

CREATE TABLE IF NOT EXISTS vendor_vehicles (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY
);

CREATE TABLE IF NOT EXISTS vendor_contract (
  vendor_contract_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  freight_cost_id INT,
  stockpile_contract_id INT
);
