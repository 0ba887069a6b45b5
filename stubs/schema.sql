-- Stand-in for the puskesmas server (not part of the client): the tables and seed rows of the
-- SQLite database that stubs/AppPuskesmasli/db.php creates for a new file. Column names are the
-- JSON keys of the client's field classes (src/This*Field.vb). Seed text is plain ASCII.

CREATE TABLE propinsi (propinsi_id INTEGER PRIMARY KEY, propinsi_kode TEXT, propinsi_nama TEXT);
CREATE TABLE kabupaten (kabupaten_id INTEGER PRIMARY KEY, kabupaten_kode TEXT, kabupaten_nama TEXT, propinsi_id INTEGER);
CREATE TABLE kecamatan (kecamatan_id INTEGER PRIMARY KEY, kecamatan_kode TEXT, kecamatan_nama TEXT, kabupaten_id INTEGER);
CREATE TABLE desa (desa_id INTEGER PRIMARY KEY, desa_kode TEXT, desa_nama TEXT, kecamatan_id INTEGER);

CREATE TABLE jabatan (jabatan_id INTEGER PRIMARY KEY, jabatan_kode TEXT, jabatan_nama TEXT, jabatan_keterangan TEXT);
CREATE TABLE poliklinik (poliklinik_id INTEGER PRIMARY KEY, poliklinik_kode TEXT, poliklinik_nama TEXT, poliklinik_keterangan TEXT);
CREATE TABLE jenis_kunjungan (jenis_kunjungan_id INTEGER PRIMARY KEY, jenis_kunjungan_kode TEXT, jenis_kunjungan_nama TEXT, jenis_kunjungan_keterangan TEXT);
CREATE TABLE jenis_pelayanan (jenis_pelayanan_id INTEGER PRIMARY KEY, jenis_pelayanan_kode TEXT, jenis_pelayanan_nama TEXT, jenis_pelayanan_keterangan TEXT);
CREATE TABLE jenis_perawatan (jenis_perawatan_id INTEGER PRIMARY KEY, jenis_perawatan_kode TEXT, jenis_perawatan_nama TEXT, jenis_perawatan_keterangan TEXT);
CREATE TABLE jenis_penyakit (jenis_penyakit_id INTEGER PRIMARY KEY, jenis_penyakit_kode TEXT, jenis_penyakit_nama TEXT, jenis_penyakit_keterangan TEXT);
-- status_keluarga_nomor is the suffix a member's index number gets for the relation.
CREATE TABLE status_keluarga (status_keluarga_id INTEGER PRIMARY KEY, status_keluarga_kode TEXT, status_keluarga_nama TEXT, status_keluarga_nomor TEXT, status_keluarga_keterangan TEXT);
CREATE TABLE grup_kamar (grup_kamar_id INTEGER PRIMARY KEY, grup_kamar_kode TEXT, grup_kamar_nama TEXT, grup_kamar_keterangan TEXT);
CREATE TABLE kelas_kamar (kelas_kamar_id INTEGER PRIMARY KEY, kelas_kamar_kode TEXT, kelas_kamar_nama TEXT, kelas_kamar_harga NUMERIC, kelas_kamar_keterangan TEXT);
CREATE TABLE kamar (kamar_id INTEGER PRIMARY KEY, kamar_kode TEXT, kamar_nama TEXT, grup_kamar_id INTEGER, kelas_kamar_id INTEGER, kamar_keterangan TEXT);
CREATE TABLE satuan_obat (satuan_obat_id INTEGER PRIMARY KEY, satuan_obat_kode TEXT, satuan_obat_nama TEXT, satuan_obat_keterangan TEXT);
CREATE TABLE obat (obat_id INTEGER PRIMARY KEY, obat_kode TEXT, obat_nama TEXT, satuan_obat_id INTEGER, obat_keterangan TEXT);
CREATE TABLE penyakit (penyakit_id INTEGER PRIMARY KEY, penyakit_kode TEXT, penyakit_nama TEXT, jenis_penyakit_id INTEGER, penyakit_ciri TEXT, penyakit_keterangan TEXT);
CREATE TABLE pekerjaan_jenis (pekerjaan_jenis_id INTEGER PRIMARY KEY, pekerjaan_jenis_kode TEXT, pekerjaan_jenis_nama TEXT, pekerjaan_jenis_keterangan TEXT);
CREATE TABLE pekerjaan (pekerjaan_id INTEGER PRIMARY KEY, pekerjaan_kode TEXT, pekerjaan_nama TEXT, pekerjaan_jenis_id INTEGER, pekerjaan_keterangan TEXT);
CREATE TABLE tarif_jenis (tarif_jenis_id INTEGER PRIMARY KEY, tarif_jenis_kode TEXT, tarif_jenis_nama TEXT, tarif_jenis_keterangan TEXT);
CREATE TABLE tarif_pelayanan (tarif_pelayanan_id INTEGER PRIMARY KEY, tarif_pelayanan_kode TEXT, tarif_pelayanan_nama TEXT, tarif_jenis_id INTEGER, tarif_pelayanan_sarana NUMERIC, tarif_pelayanan_alat NUMERIC, tarif_pelayanan_harga NUMERIC, tarif_pelayanan_keterangan TEXT);
CREATE TABLE darah (darah_id INTEGER PRIMARY KEY, darah_kode TEXT, darah_nama TEXT, darah_keterangan TEXT);
CREATE TABLE rak (rak_id INTEGER PRIMARY KEY, rak_kode TEXT, rak_nama TEXT, rak_keterangan TEXT);
CREATE TABLE diagnosa (diagnosa_id INTEGER PRIMARY KEY, diagnosa_kode TEXT, diagnosa_nama TEXT, diagnosa_keterangan TEXT);
CREATE TABLE pegawai (pegawai_id INTEGER PRIMARY KEY, pegawai_nip TEXT, pegawai_nama TEXT, jabatan_id INTEGER, pegawai_jk TEXT, pegawai_tempat_lahir TEXT, pegawai_tanggal_lahir TEXT, pegawai_telepon TEXT, pegawai_email TEXT, pegawai_alamat TEXT);

CREATE TABLE kartu_keluarga (kartu_keluarga_id INTEGER PRIMARY KEY, kartu_keluarga_nomor TEXT, kartu_keluarga_nomor_indek TEXT, kartu_keluarga_nama_kepala TEXT, kartu_keluarga_kode_pos TEXT, kartu_keluarga_rt TEXT, kartu_keluarga_rw TEXT, desa_id INTEGER, kecamatan_id INTEGER, kabupaten_id INTEGER, propinsi_id INTEGER);
CREATE TABLE anggota_keluarga (anggota_keluarga_id INTEGER PRIMARY KEY, kartu_keluarga_id INTEGER, anggota_keluarga_nomor_indek TEXT, anggota_keluarga_nik TEXT, anggota_keluarga_nama TEXT, anggota_keluarga_jk TEXT, anggota_keluarga_tempat_lahir TEXT, anggota_keluarga_tanggal_lahir TEXT, anggota_keluarga_agama TEXT, anggota_keluarga_pendidikan TEXT, pekerjaan_id INTEGER, anggota_keluarga_status_perkawinan TEXT, status_keluarga_id INTEGER, anggota_keluarga_kewarganegaraan TEXT, anggota_keluarga_ibu TEXT, anggota_keluarga_ayah TEXT);

-- user_akses: "Administrator", "Loket" or "Petugas Poli"; user_pass holds password_hash().
CREATE TABLE user (user_id INTEGER PRIMARY KEY, user_nama TEXT UNIQUE, user_pass TEXT, user_akses TEXT, poliklinik_id INTEGER);
CREATE TABLE compani (compani_id INTEGER PRIMARY KEY, compani_kode TEXT, compani_nama TEXT, compani_alamat TEXT, compani_kode_pos TEXT, desa_id INTEGER, kecamatan_id INTEGER, kabupaten_id INTEGER, propinsi_id INTEGER, pegawai_id INTEGER);

INSERT INTO propinsi VALUES (1, '32', 'Jawa Barat'), (2, '33', 'Jawa Tengah');
INSERT INTO kabupaten VALUES (1, '3204', 'Bandung', 1), (2, '3301', 'Cilacap', 2);
INSERT INTO kecamatan VALUES (1, '320401', 'Soreang', 1), (2, '330101', 'Kedungreja', 2);
INSERT INTO desa VALUES (1, '3204012001', 'Sukamaju', 1), (2, '3204012002', 'Sukajadi', 1), (3, '3301012001', 'Tambakreja', 2);
INSERT INTO jabatan VALUES (1, 'J01', 'Dokter Umum', 'Dokter pemeriksa'), (2, 'J02', 'Dokter Gigi', 'Poli gigi'), (3, 'J03', 'Perawat', 'Tenaga keperawatan');
INSERT INTO poliklinik VALUES (1, 'P01', 'Poli Umum', 'Pemeriksaan umum'), (2, 'P02', 'Poli Gigi', 'Kesehatan gigi dan mulut'), (3, 'P03', 'Poli KIA', 'Kesehatan ibu dan anak');
INSERT INTO jenis_kunjungan VALUES (1, 'K01', 'Kunjungan Sakit', 'Berobat'), (2, 'K02', 'Kunjungan Sehat', 'Pemeriksaan rutin');
INSERT INTO jenis_pelayanan VALUES (1, 'L01', 'Umum', 'Bayar sendiri'), (2, 'L02', 'BPJS PBI', 'Penerima bantuan iuran'), (3, 'L03', 'BPJS Non PBI', 'Peserta mandiri');
INSERT INTO jenis_perawatan VALUES (1, 'R01', 'Rawat Jalan', 'Pulang setelah diperiksa'), (2, 'R02', 'Rawat Inap', 'Menginap di kamar'), (3, 'R03', 'UGD', 'Gawat darurat');
INSERT INTO jenis_penyakit VALUES (1, 'JP01', 'Menular', 'Penyakit menular'), (2, 'JP02', 'Tidak Menular', 'Penyakit tidak menular');
INSERT INTO status_keluarga VALUES (1, 'KK', 'Kepala Keluarga', '01', 'Kepala keluarga'), (2, 'IS', 'Istri', '02', 'Istri kepala keluarga'), (3, 'AN', 'Anak', '03', 'Anak kandung');
INSERT INTO grup_kamar VALUES (1, 'G01', 'Bangsal Umum', 'Pasien dewasa'), (2, 'G02', 'Bangsal Anak', 'Pasien anak');
INSERT INTO kelas_kamar VALUES (1, 'KL1', 'Kelas I', 150000, 'Dua tempat tidur'), (2, 'KL2', 'Kelas II', 100000, 'Empat tempat tidur'), (3, 'KL3', 'Kelas III', 50000, 'Enam tempat tidur');
INSERT INTO kamar VALUES (1, 'KM01', 'Melati 1', 1, 1, 'Lantai 1'), (2, 'KM02', 'Mawar 1', 2, 3, 'Lantai 1');
INSERT INTO satuan_obat VALUES (1, 'TAB', 'Tablet', 'Per tablet'), (2, 'KAP', 'Kapsul', 'Per kapsul'), (3, 'BTL', 'Botol', 'Per botol');
INSERT INTO obat VALUES (1, 'OB001', 'Paracetamol 500 mg', 1, 'Penurun panas'), (2, 'OB002', 'Amoxicillin 500 mg', 2, 'Antibiotik'), (3, 'OB003', 'OBH Sirup', 3, 'Obat batuk');
INSERT INTO penyakit VALUES (1, 'PY001', 'Demam Berdarah', 1, 'Demam tinggi, bintik merah', 'Nyamuk Aedes'), (2, 'PY002', 'Hipertensi', 2, 'Tekanan darah tinggi', 'Kronis');
INSERT INTO pekerjaan_jenis VALUES (1, 'PJ01', 'Formal', 'Pekerjaan kantor'), (2, 'PJ02', 'Informal', 'Pekerjaan mandiri');
INSERT INTO pekerjaan VALUES (1, 'PK01', 'Pegawai Negeri', 1, 'PNS'), (2, 'PK02', 'Petani', 2, 'Bertani'), (3, 'PK03', 'Pedagang', 2, 'Berdagang');
INSERT INTO tarif_jenis VALUES (1, 'TJ01', 'Pemeriksaan', 'Jasa pemeriksaan'), (2, 'TJ02', 'Tindakan', 'Jasa tindakan'), (3, 'TJ03', 'Rawat Inap', 'Biaya rawat inap');
INSERT INTO tarif_pelayanan VALUES (1, 'TP001', 'Pemeriksaan Umum', 1, 10000, 5000, 15000, 'Per kunjungan'), (2, 'TP002', 'Cabut Gigi', 2, 20000, 15000, 35000, 'Per gigi'), (3, 'TP003', 'Rawat Inap Kelas III', 3, 40000, 10000, 50000, 'Per hari');
INSERT INTO darah VALUES (1, 'A', 'Golongan A', ''), (2, 'B', 'Golongan B', ''), (3, 'AB', 'Golongan AB', ''), (4, 'O', 'Golongan O', '');
INSERT INTO rak VALUES (1, 'RK01', 'Rak A', 'Obat tablet'), (2, 'RK02', 'Rak B', 'Obat sirup');
INSERT INTO diagnosa VALUES (1, 'A09', 'Diare dan gastroenteritis', 'Infeksi saluran cerna'), (2, 'I10', 'Hipertensi esensial', 'Tekanan darah tinggi'), (3, 'J06.9', 'ISPA', 'Infeksi saluran pernapasan atas');
INSERT INTO pegawai VALUES (1, '196501011990031001', 'dr. Budi Santoso', 1, 'Laki-laki', 'Bandung', '1965-1-01', '081234567890', 'budi@puskesmas.example', 'Jl. Merdeka No. 2'),
    (2, '197803122005012002', 'drg. Siti Aminah', 2, 'Perempuan', 'Cilacap', '1978-3-12', '081298765432', 'siti@puskesmas.example', 'Jl. Mawar No. 5');
INSERT INTO user VALUES (1, 'admin', '$2y$10$1gIkDr9rTVZIIUallBq1weQgjv1qvuOwWyxGCXxMX3a8dP/7kib0i', 'Administrator', '');
INSERT INTO compani VALUES (1, 'PKM001', 'Puskesmas Sukamaju', 'Jl. Merdeka No. 1', '40911', 1, 1, 1, 1, 1);

-- clinical tables and seeds below
-- One row per visit: a returning patient's visit is a new row with the same nomor indek, and
-- pasien_tanggal_kunjung_sebelumnya holds the date of the visit before it (NULL for a new
-- patient's first visit). pasien_rt and pasien_rw hold the RT and RW the popups post.
CREATE TABLE pasien (pasien_id INTEGER PRIMARY KEY, pasien_nomor_indek TEXT, pasien_nomor_rekam_medis TEXT, pasien_nama TEXT, pasien_tanggal_kunjung_sebelumnya TEXT, pasien_tanggal_kunjung TEXT, pasien_tanggal_lahir TEXT, pasien_umur TEXT, pasien_keluhan TEXT, pasien_jk TEXT, pasien_rt TEXT, pasien_rw TEXT, kartu_keluarga_id INTEGER, jenis_perawatan_id INTEGER, kamar_id INTEGER, jenis_kunjungan_id INTEGER, jenis_pelayanan_id INTEGER, desa_id INTEGER, status_keluarga_id INTEGER, poliklinik_id INTEGER, pekerjaan_jenis_id INTEGER, pekerjaan_id INTEGER);
-- A service (registration at a clinic); the server numbers it (pelayanan_nomor: "PL", yyyymmdd,
-- the day's 4-digit count) and dates it (pelayanan_tanggal "yyyy-mm-dd", local time).
CREATE TABLE pelayanan (pelayanan_id INTEGER PRIMARY KEY, pelayanan_nomor TEXT, pelayanan_tanggal TEXT, pasien_id INTEGER, poliklinik_id INTEGER, pekerjaan_id INTEGER, pelayanan_keluhan TEXT, pelayanan_terapi TEXT);
-- A service item: a tariff with diagnosis and doctor for a service, or an inpatient's charged
-- item (pasien_id, date and time, no pelayanan_id). ThisDetailPelayananField and
-- ThisPelayananHistoriField name the id detail_pelayanan_id.
CREATE TABLE pelayanan_detail (pelayanan_detail_id INTEGER PRIMARY KEY, pelayanan_id INTEGER, pasien_id INTEGER, tarif_pelayanan_id INTEGER, diagnosa_id INTEGER, pegawai_id INTEGER, pelayanan_detail_tanggal TEXT, pelayanan_detail_jam TEXT);
-- A prescription (Resep_Pasien_Popup: resep.php?aksi=create), one per service; the server
-- numbers and dates it. Its drugs are the resep_detail rows of the same service, added before
-- it is saved (resep.php?aksi=createitem).
CREATE TABLE resep (resep_id INTEGER PRIMARY KEY, resep_nomor TEXT, resep_tanggal TEXT, pelayanan_id INTEGER, pegawai_id INTEGER);
CREATE TABLE resep_detail (resep_detail_id INTEGER PRIMARY KEY, pelayanan_id INTEGER, obat_id INTEGER, pegawai_id INTEGER, resep_detail_jumlah TEXT, resep_detail_aturan TEXT);
-- An inpatient examination (Rawat_Inap_Popup: rawatinap.php?aksi=createdetail); rawat_inap_keadaan
-- holds the condition the client posts as "keadaaan".
CREATE TABLE rawat_inap (rawat_inap_id INTEGER PRIMARY KEY, pasien_id INTEGER, pegawai_id INTEGER, rawat_inap_keluhan TEXT, rawat_inap_riwayat_sekarang TEXT, rawat_inap_riwayat_dulu TEXT, rawat_inap_tensi TEXT, rawat_inap_nadi TEXT, rawat_inap_respirasi TEXT, rawat_inap_suhu TEXT, rawat_inap_bb TEXT, rawat_inap_thorax TEXT, rawat_inap_abdomen TEXT, rawat_inap_diagnosa_sementara TEXT, rawat_inap_diagnosa_akhir TEXT, rawat_inap_tanggal TEXT, rawat_inap_jam TEXT, rawat_inap_keadaan TEXT);
-- A payment (Pelayanan_Pembayaran: pembayaran.php?aksi=updatepelayanan): one row per service,
-- paying again replaces it; pembayaran_tanggal "yyyy-mm-dd".
CREATE TABLE pembayaran (pembayaran_id INTEGER PRIMARY KEY, pelayanan_id INTEGER, pembayaran_tanggal TEXT, pembayaran_total NUMERIC, pembayaran_bayar NUMERIC, pembayaran_kembali NUMERIC);
-- A referral letter: rujukan_jenis "umum" (Rujukan_Popup) or "bpjs" (Rujuakan_BPJS_Popup), one row
-- each time a letter is asked for; rujukan_tanggal "yyyy-mm-dd".
CREATE TABLE rujukan (rujukan_id INTEGER PRIMARY KEY, rujukan_jenis TEXT, rujukan_tanggal TEXT, pasien_id INTEGER, rujukan_nomor TEXT, rujukan_rumah_sakit TEXT, diagnosa_id INTEGER, poliklinik_id INTEGER, rujukan_terapi TEXT, pegawai_id INTEGER, rujukan_nomor_bpjs TEXT, rujukan_umur TEXT);
