<?php
// Stand-in for the puskesmas server (not part of the client): family relations with their index suffix (status_keluarga), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT status_keluarga_id, status_keluarga_kode, status_keluarga_nama, status_keluarga_nomor, status_keluarga_keterangan FROM status_keluarga WHERE status_keluarga_kode LIKE ? OR status_keluarga_nama LIKE ? ORDER BY status_keluarga_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
