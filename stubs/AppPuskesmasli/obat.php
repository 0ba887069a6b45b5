<?php
// Stand-in for the puskesmas server (not part of the client): drugs (Obat_Popup), 100 a page.
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('keterangan'), p('satuanobatid'));
switch ($aksi) {
    case 'view':
        rows('SELECT o.obat_id, o.obat_kode, o.obat_nama, s.satuan_obat_nama, o.obat_keterangan, o.satuan_obat_id
            FROM obat o LEFT JOIN satuan_obat s ON s.satuan_obat_id = o.satuan_obat_id
            WHERE o.obat_kode LIKE ? OR o.obat_nama LIKE ? ORDER BY o.obat_id' . page(), array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO obat (obat_kode, obat_nama, obat_keterangan, satuan_obat_id) VALUES (?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE obat SET obat_kode = ?, obat_nama = ?, obat_keterangan = ?, satuan_obat_id = ? WHERE obat_id = ?',
            $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
