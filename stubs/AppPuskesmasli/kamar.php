<?php
// Stand-in for the puskesmas server (not part of the client): inpatient rooms (Kamar_Popup),
// each in a room group and a room class.
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('grupid'), p('kelasid'), p('keterangan'));
switch ($aksi) {
    case 'view':
        rows('SELECT k.kamar_id, k.kamar_kode, k.kamar_nama, g.grup_kamar_nama, c.kelas_kamar_nama, k.kamar_keterangan,
                k.grup_kamar_id, k.kelas_kamar_id
            FROM kamar k LEFT JOIN grup_kamar g ON g.grup_kamar_id = k.grup_kamar_id
            LEFT JOIN kelas_kamar c ON c.kelas_kamar_id = k.kelas_kamar_id
            WHERE k.kamar_kode LIKE ? OR k.kamar_nama LIKE ? ORDER BY k.kamar_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO kamar (kamar_kode, kamar_nama, grup_kamar_id, kelas_kamar_id, kamar_keterangan) VALUES (?, ?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE kamar SET kamar_kode = ?, kamar_nama = ?, grup_kamar_id = ?, kelas_kamar_id = ?, kamar_keterangan = ?
            WHERE kamar_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
