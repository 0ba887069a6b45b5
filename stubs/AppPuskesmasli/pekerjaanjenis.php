<?php
// Stand-in for the puskesmas server (not part of the client): job kinds (pekerjaan_jenis), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT pekerjaan_jenis_id, pekerjaan_jenis_kode, pekerjaan_jenis_nama, pekerjaan_jenis_keterangan FROM pekerjaan_jenis WHERE pekerjaan_jenis_kode LIKE ? OR pekerjaan_jenis_nama LIKE ? ORDER BY pekerjaan_jenis_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
