<?php
// Stand-in for the puskesmas server (not part of the client): drug shelves (rak), listed by
// ThisLoadGrid; "name" filters on code and name.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT rak_id, rak_kode, rak_nama, rak_keterangan FROM rak WHERE rak_kode LIKE ? OR rak_nama LIKE ? ORDER BY rak_id', array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
