<?php
// Stand-in for the puskesmas server (not part of the client): visit kinds (jenis_kunjungan), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT jenis_kunjungan_id, jenis_kunjungan_kode, jenis_kunjungan_nama, jenis_kunjungan_keterangan FROM jenis_kunjungan WHERE jenis_kunjungan_kode LIKE ? OR jenis_kunjungan_nama LIKE ? ORDER BY jenis_kunjungan_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
