<?php
// Stand-in for the puskesmas server (not part of the client): room groups (grup_kamar), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT grup_kamar_id, grup_kamar_kode, grup_kamar_nama, grup_kamar_keterangan FROM grup_kamar WHERE grup_kamar_kode LIKE ? OR grup_kamar_nama LIKE ? ORDER BY grup_kamar_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
