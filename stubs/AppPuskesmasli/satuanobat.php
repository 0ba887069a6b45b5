<?php
// Stand-in for the puskesmas server (not part of the client): drug units (satuan_obat), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT satuan_obat_id, satuan_obat_kode, satuan_obat_nama, satuan_obat_keterangan FROM satuan_obat WHERE satuan_obat_kode LIKE ? OR satuan_obat_nama LIKE ? ORDER BY satuan_obat_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
