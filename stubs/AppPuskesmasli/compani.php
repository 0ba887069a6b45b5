<?php
// Stand-in for the puskesmas server (not part of the client): the centre's one profile row
// (Compani_Popup).
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'loaddata':
        rows('SELECT c.compani_id, c.compani_kode, c.compani_nama, c.compani_alamat, d.desa_nama, kc.kecamatan_nama,
                kb.kabupaten_nama, pr.propinsi_nama, c.compani_kode_pos, pg.pegawai_nama,
                c.desa_id, c.kecamatan_id, c.kabupaten_id, c.propinsi_id, c.pegawai_id
            FROM compani c LEFT JOIN desa d ON d.desa_id = c.desa_id
            LEFT JOIN kecamatan kc ON kc.kecamatan_id = c.kecamatan_id
            LEFT JOIN kabupaten kb ON kb.kabupaten_id = c.kabupaten_id
            LEFT JOIN propinsi pr ON pr.propinsi_id = c.propinsi_id
            LEFT JOIN pegawai pg ON pg.pegawai_id = c.pegawai_id ORDER BY c.compani_id LIMIT 1');
        break;
    case 'update':
        write('UPDATE compani SET propinsi_id = ?, kabupaten_id = ?, kecamatan_id = ?, desa_id = ?, pegawai_id = ?,
                compani_kode = ?, compani_nama = ?, compani_alamat = ?, compani_kode_pos = ?',
            array(p('propinsiid'), p('kabupatenid'), p('kecamatanid'), p('desaid'), p('pegawaiid'),
                p('kode'), p('nama'), p('alamat'), p('kodepos')), 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
