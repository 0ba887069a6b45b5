<?php
// Stand-in for the puskesmas server (not part of the client): service tariffs
// (Tarif_Pelayanan_Popup); harga is the total of sarana and alat as the client posts it.
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('harga'), p('sarana'), p('alat'), p('tarifjenis'), p('keterangan'));
switch ($aksi) {
    case 'view':
        rows('SELECT t.tarif_pelayanan_id, t.tarif_pelayanan_kode, t.tarif_pelayanan_nama, j.tarif_jenis_nama,
                t.tarif_pelayanan_sarana, t.tarif_pelayanan_alat, t.tarif_pelayanan_harga, t.tarif_pelayanan_keterangan, t.tarif_jenis_id
            FROM tarif_pelayanan t LEFT JOIN tarif_jenis j ON j.tarif_jenis_id = t.tarif_jenis_id
            WHERE t.tarif_pelayanan_kode LIKE ? OR t.tarif_pelayanan_nama LIKE ? ORDER BY t.tarif_pelayanan_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO tarif_pelayanan (tarif_pelayanan_kode, tarif_pelayanan_nama, tarif_pelayanan_harga, tarif_pelayanan_sarana,
                tarif_pelayanan_alat, tarif_jenis_id, tarif_pelayanan_keterangan) VALUES (?, ?, ?, ?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE tarif_pelayanan SET tarif_pelayanan_kode = ?, tarif_pelayanan_nama = ?, tarif_pelayanan_harga = ?,
                tarif_pelayanan_sarana = ?, tarif_pelayanan_alat = ?, tarif_jenis_id = ?, tarif_pelayanan_keterangan = ?
            WHERE tarif_pelayanan_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
