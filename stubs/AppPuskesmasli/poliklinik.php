<?php
// Stand-in for the puskesmas server (not part of the client): clinics (poliklinik), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT poliklinik_id, poliklinik_kode, poliklinik_nama, poliklinik_keterangan FROM poliklinik WHERE poliklinik_kode LIKE ? OR poliklinik_nama LIKE ? ORDER BY poliklinik_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
