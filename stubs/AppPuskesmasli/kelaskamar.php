<?php
// Stand-in for the puskesmas server (not part of the client): room classes (kelas_kamar), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT kelas_kamar_id, kelas_kamar_kode, kelas_kamar_nama, kelas_kamar_harga, kelas_kamar_keterangan FROM kelas_kamar WHERE kelas_kamar_kode LIKE ? OR kelas_kamar_nama LIKE ? ORDER BY kelas_kamar_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
