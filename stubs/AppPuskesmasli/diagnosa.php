<?php
// Stand-in for the puskesmas server (not part of the client): diagnoses, 100 a page; view in
// entry order (Diagnosa_List), viewkode in code order (Diagnosa_Select_List).
require __DIR__ . '/db.php';
$sql = 'SELECT diagnosa_id, diagnosa_kode, diagnosa_nama, diagnosa_keterangan FROM diagnosa
    WHERE diagnosa_kode LIKE ? OR diagnosa_nama LIKE ? ORDER BY ';
switch ($aksi) {
    case 'view':
        rows($sql . 'diagnosa_id' . page(), array(like(), like()));
        break;
    case 'viewkode':
        rows($sql . 'diagnosa_kode' . page(), array(like(), like()));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
