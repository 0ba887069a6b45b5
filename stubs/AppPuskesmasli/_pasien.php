<?php
// Stand-in for the puskesmas server (not part of the client): the shared part of pasien.php,
// pasienlama.php and karturawatjalan.php. The pasien table holds one row per visit.
require __DIR__ . '/db.php';

// The visit rows with the names of their ids, in ThisPasienBaruField order; with $lama in
// ThisPasienLamaField order (the earlier visit date after the name).
function pasien_select($lama = false) {
    return 'SELECT s.pasien_id, s.pasien_nomor_indek, s.pasien_nomor_rekam_medis, s.pasien_nama, '
        . ($lama ? 's.pasien_tanggal_kunjung_sebelumnya, ' : '') . 's.pasien_tanggal_kunjung, s.pasien_tanggal_lahir,
        s.pasien_umur, s.pasien_keluhan, r.jenis_perawatan_nama, m.kamar_nama, u.jenis_kunjungan_nama, l.jenis_pelayanan_nama,
        o.poliklinik_nama, j.pekerjaan_jenis_nama, k.pekerjaan_nama, s.pasien_jk, t.status_keluarga_nama,
        c.kartu_keluarga_nama_kepala, c.kartu_keluarga_nomor, d.desa_nama, s.pasien_rt AS kartu_keluarga_rt,
        s.pasien_rw AS kartu_keluarga_rw, s.kartu_keluarga_id, s.jenis_perawatan_id, s.kamar_id, s.jenis_kunjungan_id,
        s.jenis_pelayanan_id, s.desa_id, s.status_keluarga_id, s.poliklinik_id, s.pekerjaan_jenis_id, s.pekerjaan_id
    FROM pasien s LEFT JOIN jenis_perawatan r ON r.jenis_perawatan_id = s.jenis_perawatan_id
    LEFT JOIN kamar m ON m.kamar_id = s.kamar_id LEFT JOIN jenis_kunjungan u ON u.jenis_kunjungan_id = s.jenis_kunjungan_id
    LEFT JOIN jenis_pelayanan l ON l.jenis_pelayanan_id = s.jenis_pelayanan_id LEFT JOIN poliklinik o ON o.poliklinik_id = s.poliklinik_id
    LEFT JOIN pekerjaan_jenis j ON j.pekerjaan_jenis_id = s.pekerjaan_jenis_id LEFT JOIN pekerjaan k ON k.pekerjaan_id = s.pekerjaan_id
    LEFT JOIN status_keluarga t ON t.status_keluarga_id = s.status_keluarga_id
    LEFT JOIN kartu_keluarga c ON c.kartu_keluarga_id = s.kartu_keluarga_id LEFT JOIN desa d ON d.desa_id = s.desa_id ';
}

// The visit fields that Pasien_Baru_Popup and Pasien_Lama_Popup post, in the column order below.
function pasien_fields() {
    return array(p('nomorindek'), p('rekammedis'), p('namalengkap'), p('tanggalkunjung'), p('tanggallahir'), p('umur'),
        p('keluhan'), p('jeniskelamin'), p('rt'), p('rw'), p('kartukeluargaid'), p('statuskeluargaid'), p('jeniskunjunganid'),
        p('ruanganid'), p('jenisperawatanid'), p('jenispelayananid'), p('poliklinikid'), p('pekerjaanjenisid'),
        p('pekerjaanid'), p('desaid'));
}
$pasien_columns = array('pasien_nomor_indek', 'pasien_nomor_rekam_medis', 'pasien_nama', 'pasien_tanggal_kunjung',
    'pasien_tanggal_lahir', 'pasien_umur', 'pasien_keluhan', 'pasien_jk', 'pasien_rt', 'pasien_rw', 'kartu_keluarga_id',
    'status_keluarga_id', 'jenis_kunjungan_id', 'kamar_id', 'jenis_perawatan_id', 'jenis_pelayanan_id', 'poliklinik_id',
    'pekerjaan_jenis_id', 'pekerjaan_id', 'desa_id');

// Answers the create, update and delete actions of both pages; a new visit gets $sebelumnya
// (NULL for a new patient) as its earlier visit date.
function pasien_write($aksi, $sebelumnya = null) {
    global $pasien_columns;
    $fields = pasien_fields();
    if ($aksi == 'create') {
        $fields[] = $sebelumnya;
        write('INSERT INTO pasien (' . implode(', ', $pasien_columns) . ', pasien_tanggal_kunjung_sebelumnya)
            VALUES (' . implode(', ', array_fill(0, count($fields), '?')) . ')', $fields);
    } elseif ($aksi == 'update') {
        $fields[] = p('id');
        write('UPDATE pasien SET ' . implode(' = ?, ', $pasien_columns) . ' = ? WHERE pasien_id = ?', $fields, 'Data berhasil diubah');
    } elseif ($aksi == 'delete') {
        write('DELETE FROM pasien WHERE pasien_id = ?', array(p('id')), 'Data berhasil dihapus');
    } else {
        echo 'Aksi tidak dikenal';
    }
}
