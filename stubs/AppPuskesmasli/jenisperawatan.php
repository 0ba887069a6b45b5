<?php
// Stand-in for the puskesmas server (not part of the client): care kinds (jenis_perawatan), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT jenis_perawatan_id, jenis_perawatan_kode, jenis_perawatan_nama, jenis_perawatan_keterangan FROM jenis_perawatan WHERE jenis_perawatan_kode LIKE ? OR jenis_perawatan_nama LIKE ? ORDER BY jenis_perawatan_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
