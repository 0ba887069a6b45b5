<?php
// Stand-in for the puskesmas server (not part of the client): blood groups (darah), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT darah_id, darah_kode, darah_nama, darah_keterangan FROM darah WHERE darah_kode LIKE ? OR darah_nama LIKE ? ORDER BY darah_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
