-- Creates the dranovan database afresh (any old one is dropped), its tables, the program's own
-- database user and the first login admin / admin. Load it as root: mysql -uroot < db/dranovan.sql
DROP DATABASE IF EXISTS dranovan;
CREATE DATABASE dranovan;
USE dranovan;

CREATE TABLE tblbarangsatuan (kode_satuan VARCHAR(20) PRIMARY KEY, keterangan VARCHAR(100));
CREATE TABLE tblbarangmerek (kode_merek VARCHAR(20) PRIMARY KEY, keterangan VARCHAR(100));
CREATE TABLE tblbarangjenis (kode_jenis VARCHAR(20) PRIMARY KEY, keterangan VARCHAR(100));
CREATE TABLE tblbarang (kode_barang VARCHAR(20) PRIMARY KEY, barcode BIGINT, nama_barang VARCHAR(100),
  kode_satuan VARCHAR(20), kode_merek VARCHAR(20), kode_jenis VARCHAR(20), pot INT DEFAULT 0,
  harga_jual DECIMAL(15,2) DEFAULT 0, kode_supplier VARCHAR(20));
CREATE TABLE tblsupplier (kode_supplier VARCHAR(20) PRIMARY KEY, nama_supplier VARCHAR(100), alamat VARCHAR(200),
  kota VARCHAR(50), no_telp VARCHAR(20), npwp VARCHAR(30));
CREATE TABLE tblpelanggan (kode_pelanggan VARCHAR(20) PRIMARY KEY, barcode VARCHAR(30), no_ktp VARCHAR(30),
  nama VARCHAR(100), alamat VARCHAR(200), no_telp VARCHAR(20));
CREATE TABLE tblpegawai (no_ktp VARCHAR(30) PRIMARY KEY, nama VARCHAR(100), alamat VARCHAR(200), kota VARCHAR(50),
  provinsi VARCHAR(50), kode_pos VARCHAR(10), no_telp VARCHAR(20), tempat_lahir VARCHAR(50), tanggal_lahir DATE,
  jenis_kelamin VARCHAR(20), agama VARCHAR(20), status VARCHAR(20));
CREATE TABLE tblbeli (no_pembelian VARCHAR(20) PRIMARY KEY, kode_supplier VARCHAR(20), tanggal_beli DATE,
  ppn INT DEFAULT 0, pot INT DEFAULT 0);
CREATE TABLE tblbelidetail (no_pembelian VARCHAR(20), kode_barang VARCHAR(20), jumlah_beli INT,
  harga_beli DECIMAL(15,2), PRIMARY KEY (no_pembelian, kode_barang));
CREATE TABLE tblretur (no_retur VARCHAR(20) PRIMARY KEY, no_pembelian VARCHAR(20), tanggal_retur DATE);
CREATE TABLE tblreturdetail (no_retur VARCHAR(20), kode_barang VARCHAR(20), jumlah_retur INT,
  PRIMARY KEY (no_retur, kode_barang));
CREATE TABLE tbljual (no_jual VARCHAR(20) PRIMARY KEY, kode_pelanggan VARCHAR(20), tanggal_jual DATE, jam_jual TIME,
  ppn INT DEFAULT 0, pot INT DEFAULT 0, total_harga DECIMAL(15,2), id_user VARCHAR(30), id_pc VARCHAR(60));
CREATE TABLE tbljualdetail (no_jual VARCHAR(20), kode_barang VARCHAR(20), jumlah_jual INT,
  PRIMARY KEY (no_jual, kode_barang));
CREATE TABLE tblkas (tanggal_kas DATE PRIMARY KEY, total_pembelian DECIMAL(15,2) DEFAULT 0,
  total_retur DECIMAL(15,2) DEFAULT 0, total_penjualan DECIMAL(15,2) DEFAULT 0, jam_pembaharuan TIME);
CREATE TABLE tblstok (kode_barang VARCHAR(20), tanggal_stok DATE, stok_awal INT DEFAULT 0, barang_masuk INT DEFAULT 0,
  barang_keluar INT DEFAULT 0, stok_akhir INT DEFAULT 0, jam_pembaharuan TIME, PRIMARY KEY (kode_barang, tanggal_stok));
CREATE TABLE tbluser (id_user VARCHAR(30) PRIMARY KEY, password VARCHAR(50), menyimpan BOOLEAN DEFAULT 0);
CREATE TABLE tblmasabarang (kode_barang VARCHAR(20) PRIMARY KEY, masa_berlaku DATE);

INSERT INTO tbluser VALUES ('admin', 'admin', 1);

CREATE USER IF NOT EXISTS 'dranovan'@'%' IDENTIFIED BY 'dranovan';
CREATE USER IF NOT EXISTS 'dranovan'@'localhost' IDENTIFIED BY 'dranovan';
GRANT ALL ON dranovan.* TO 'dranovan'@'%';
GRANT ALL ON dranovan.* TO 'dranovan'@'localhost';
