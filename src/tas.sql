-- Schema of the TAS database, with its two seeds. Loaded by start.sh, test.sh and .ci/run.
CREATE TABLE IF NOT EXISTS tbluser (id_user VARCHAR(20) PRIMARY KEY, password VARCHAR(50) NOT NULL, simpan TINYINT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS tblsatuan (kode_satuan VARCHAR(10) PRIMARY KEY, nama_satuan VARCHAR(50));
CREATE TABLE IF NOT EXISTS tbljenis (kode_jenis VARCHAR(10) PRIMARY KEY, nama_jenis VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblmerek (kode_merek VARCHAR(10) PRIMARY KEY, nama_merek VARCHAR(50));
CREATE TABLE IF NOT EXISTS tblbarang (kode_barang VARCHAR(20) PRIMARY KEY, nama_barang VARCHAR(100), kode_satuan VARCHAR(10),
  kode_jenis VARCHAR(10), kode_merek VARCHAR(10), harga_beli DECIMAL(15,2) NOT NULL DEFAULT 0, harga_jual DECIMAL(15,2) NOT NULL DEFAULT 0,
  tanggal_kadaluarsa DATE NULL);
CREATE TABLE IF NOT EXISTS tblsupplier (kode_supplier VARCHAR(20) PRIMARY KEY, nama_supplier VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblpegawai (kode_pegawai VARCHAR(20) PRIMARY KEY, nama VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblpelanggan (kode_pelanggan VARCHAR(20) PRIMARY KEY, nama VARCHAR(100));
CREATE TABLE IF NOT EXISTS tblbeli (no_pembelian VARCHAR(20) PRIMARY KEY, kode_supplier VARCHAR(20), tanggal_beli DATE, ppn INT, pot INT);
CREATE TABLE IF NOT EXISTS tblbelidetail (no_pembelian VARCHAR(20), kode_barang VARCHAR(20), jumlah_beli INT, harga_beli DECIMAL(15,2));
CREATE TABLE IF NOT EXISTS tblretur (no_retur VARCHAR(20) PRIMARY KEY, no_pembelian VARCHAR(20), tanggal_retur DATE);
CREATE TABLE IF NOT EXISTS tblreturdetail (no_retur VARCHAR(20), kode_barang VARCHAR(20), jumlah_retur INT);
CREATE TABLE IF NOT EXISTS tbljual (no_jual VARCHAR(20) PRIMARY KEY, kode_pelanggan VARCHAR(20), tanggal_jual DATE, jam_jual TIME, ppn INT, pot INT,
  total_harga DECIMAL(15,2), id_user VARCHAR(20), id_pc VARCHAR(50));
CREATE TABLE IF NOT EXISTS tbljualdetail (no_jual VARCHAR(20), kode_barang VARCHAR(20), jumlah_jual INT, harga_jual DECIMAL(15,2));
CREATE TABLE IF NOT EXISTS tblstok (tanggal_stok DATE, kode_barang VARCHAR(20), stok_awal INT NOT NULL DEFAULT 0, barang_masuk INT NOT NULL DEFAULT 0,
  barang_keluar INT NOT NULL DEFAULT 0, stok_akhir INT NOT NULL DEFAULT 0, jam_pembaharuan TIME, PRIMARY KEY (tanggal_stok, kode_barang));
CREATE TABLE IF NOT EXISTS tblkas (tanggal_kas DATE PRIMARY KEY, total_pembelian DECIMAL(15,2) NOT NULL DEFAULT 0, total_retur DECIMAL(15,2) NOT NULL DEFAULT 0,
  total_penjualan DECIMAL(15,2) NOT NULL DEFAULT 0, jam_pembaharuan TIME);
INSERT IGNORE INTO tbluser VALUES ('admin', 'admin', 1);
INSERT IGNORE INTO tblpelanggan VALUES ('UMUM', 'Pelanggan Umum');
