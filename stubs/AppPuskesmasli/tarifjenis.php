<?php
// Stand-in for the puskesmas server (not part of the client): tariff kinds (tarif_jenis), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT tarif_jenis_id, tarif_jenis_kode, tarif_jenis_nama, tarif_jenis_keterangan FROM tarif_jenis WHERE tarif_jenis_kode LIKE ? OR tarif_jenis_nama LIKE ? ORDER BY tarif_jenis_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
