<?php
// Stand-in for the puskesmas server (not part of the client): service kinds
// (Jenis_Pelayanan_Popup).
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('keterangan'));
switch ($aksi) {
    case 'view':
        rows('SELECT jenis_pelayanan_id, jenis_pelayanan_kode, jenis_pelayanan_nama, jenis_pelayanan_keterangan FROM jenis_pelayanan
            WHERE jenis_pelayanan_kode LIKE ? OR jenis_pelayanan_nama LIKE ? ORDER BY jenis_pelayanan_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO jenis_pelayanan (jenis_pelayanan_kode, jenis_pelayanan_nama, jenis_pelayanan_keterangan) VALUES (?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE jenis_pelayanan SET jenis_pelayanan_kode = ?, jenis_pelayanan_nama = ?, jenis_pelayanan_keterangan = ?
            WHERE jenis_pelayanan_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
