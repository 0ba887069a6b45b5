<?php
// Stand-in for the puskesmas server (not part of the client): diseases (Penyakit_Popup), 100 a
// page. The client's field class spells its kind column jenis_Penyakit_nama.
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('ciri'), p('keterangan'), p('jenispenyakitid'));
switch ($aksi) {
    case 'view':
        rows('SELECT p.penyakit_id, p.penyakit_kode, p.penyakit_nama, j.jenis_penyakit_nama AS jenis_Penyakit_nama,
                p.penyakit_ciri, p.penyakit_keterangan, p.jenis_penyakit_id
            FROM penyakit p LEFT JOIN jenis_penyakit j ON j.jenis_penyakit_id = p.jenis_penyakit_id
            WHERE p.penyakit_kode LIKE ? OR p.penyakit_nama LIKE ? ORDER BY p.penyakit_id' . page(), array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO penyakit (penyakit_kode, penyakit_nama, penyakit_ciri, penyakit_keterangan, jenis_penyakit_id)
            VALUES (?, ?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE penyakit SET penyakit_kode = ?, penyakit_nama = ?, penyakit_ciri = ?, penyakit_keterangan = ?,
                jenis_penyakit_id = ? WHERE penyakit_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
