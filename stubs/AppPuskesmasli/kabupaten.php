<?php
// Stand-in for the puskesmas server (not part of the client): regencies (kabupaten), each with its propinsi.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT t.kabupaten_id, t.kabupaten_kode, t.kabupaten_nama, p.propinsi_nama, t.propinsi_id
            FROM kabupaten t LEFT JOIN propinsi p ON p.propinsi_id = t.propinsi_id
            WHERE t.kabupaten_kode LIKE ? OR t.kabupaten_nama LIKE ? ORDER BY t.kabupaten_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO kabupaten (kabupaten_kode, kabupaten_nama, propinsi_id) VALUES (?, ?, ?)', array(p('kode'), p('nama'), p('propinsiid')));
        break;
    case 'update':
        write('UPDATE kabupaten SET kabupaten_kode = ?, kabupaten_nama = ?, propinsi_id = ? WHERE kabupaten_id = ?',
            array(p('kode'), p('nama'), p('propinsiid'), p('id')), 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
