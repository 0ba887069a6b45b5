<?php
// Stand-in for the puskesmas server (not part of the client): disease kinds (jenis_penyakit), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT jenis_penyakit_id, jenis_penyakit_kode, jenis_penyakit_nama, jenis_penyakit_keterangan FROM jenis_penyakit WHERE jenis_penyakit_kode LIKE ? OR jenis_penyakit_nama LIKE ? ORDER BY jenis_penyakit_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
