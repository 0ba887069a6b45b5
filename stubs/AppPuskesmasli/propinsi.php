<?php
// Stand-in for the puskesmas server (not part of the client): provinces (propinsi).
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT propinsi_id, propinsi_kode, propinsi_nama FROM propinsi
            WHERE propinsi_kode LIKE ? OR propinsi_nama LIKE ? ORDER BY propinsi_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO propinsi (propinsi_kode, propinsi_nama) VALUES (?, ?)', array(p('kode'), p('nama')));
        break;
    case 'update':
        write('UPDATE propinsi SET propinsi_kode = ?, propinsi_nama = ? WHERE propinsi_id = ?',
            array(p('kode'), p('nama'), p('id')), 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
