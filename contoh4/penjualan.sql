-- The penjualan database, as penjualanDataSet declares its tables.
CREATE TABLE T_Pelg (
    Kode_Pelg VARCHAR(10) NOT NULL PRIMARY KEY,
    Nama_Pelg VARCHAR(50),
    Alamat_Pelg VARCHAR(50),
    Kota_Pelg VARCHAR(30),
    Telp_Pelg VARCHAR(30)
);

CREATE TABLE T_Brg (
    Kode_Brg VARCHAR(10) NOT NULL PRIMARY KEY,
    Nama_Brg VARCHAR(100),
    Satuan VARCHAR(255),
    Harga DECIMAL,
    Stok INTEGER
);
