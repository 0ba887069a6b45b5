<?php
// Stand-in for the puskesmas server (not part of the client): districts (kecamatan), each with its kabupaten.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT t.kecamatan_id, t.kecamatan_kode, t.kecamatan_nama, p.kabupaten_nama, t.kabupaten_id
            FROM kecamatan t LEFT JOIN kabupaten p ON p.kabupaten_id = t.kabupaten_id
            WHERE t.kecamatan_kode LIKE ? OR t.kecamatan_nama LIKE ? ORDER BY t.kecamatan_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO kecamatan (kecamatan_kode, kecamatan_nama, kabupaten_id) VALUES (?, ?, ?)', array(p('kode'), p('nama'), p('kabupatenid')));
        break;
    case 'update':
        write('UPDATE kecamatan SET kecamatan_kode = ?, kecamatan_nama = ?, kabupaten_id = ? WHERE kecamatan_id = ?',
            array(p('kode'), p('nama'), p('kabupatenid'), p('id')), 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
