<?php
// Stand-in for the puskesmas server (not part of the client): staff positions (jabatan), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT jabatan_id, jabatan_kode, jabatan_nama, jabatan_keterangan FROM jabatan WHERE jabatan_kode LIKE ? OR jabatan_nama LIKE ? ORDER BY jabatan_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
