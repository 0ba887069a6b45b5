<?php
// Stand-in for the puskesmas server (not part of the client): jobs (Pekerjaan_Popup), each of a
// job kind.
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('keterangan'), p('pekerjaanjenisid'));
switch ($aksi) {
    case 'view':
        rows('SELECT p.pekerjaan_id, p.pekerjaan_kode, p.pekerjaan_nama, j.pekerjaan_jenis_nama, p.pekerjaan_keterangan, p.pekerjaan_jenis_id
            FROM pekerjaan p LEFT JOIN pekerjaan_jenis j ON j.pekerjaan_jenis_id = p.pekerjaan_jenis_id
            WHERE p.pekerjaan_kode LIKE ? OR p.pekerjaan_nama LIKE ? ORDER BY p.pekerjaan_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO pekerjaan (pekerjaan_kode, pekerjaan_nama, pekerjaan_keterangan, pekerjaan_jenis_id) VALUES (?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE pekerjaan SET pekerjaan_kode = ?, pekerjaan_nama = ?, pekerjaan_keterangan = ?, pekerjaan_jenis_id = ?
            WHERE pekerjaan_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
