<?php
// Stand-in for the puskesmas server (not part of the client): villages (desa), each with its kecamatan.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT t.desa_id, t.desa_kode, t.desa_nama, p.kecamatan_nama, t.kecamatan_id
            FROM desa t LEFT JOIN kecamatan p ON p.kecamatan_id = t.kecamatan_id
            WHERE t.desa_kode LIKE ? OR t.desa_nama LIKE ? ORDER BY t.desa_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO desa (desa_kode, desa_nama, kecamatan_id) VALUES (?, ?, ?)', array(p('kode'), p('nama'), p('kecamatanid')));
        break;
    case 'update':
        write('UPDATE desa SET desa_kode = ?, desa_nama = ?, kecamatan_id = ? WHERE desa_id = ?',
            array(p('kode'), p('nama'), p('kecamatanid'), p('id')), 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
