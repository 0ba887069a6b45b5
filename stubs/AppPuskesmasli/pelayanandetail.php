<?php
// Stand-in for the puskesmas server (not part of the client): the items of a service (a tariff
// with diagnosis and doctor, Pelayanan_Detail_Popup) and a patient's earlier diagnoses. The
// client calls the item id detail_pelayanan_id; delete removes any pelayanan_detail row by id,
// inpatient charged items included.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        // "name" is the service id.
        rows('SELECT d.pelayanan_detail_id AS detail_pelayanan_id, t.tarif_pelayanan_nama, g.diagnosa_nama, t.tarif_pelayanan_harga
            FROM pelayanan_detail d LEFT JOIN tarif_pelayanan t ON t.tarif_pelayanan_id = d.tarif_pelayanan_id
            LEFT JOIN diagnosa g ON g.diagnosa_id = d.diagnosa_id
            WHERE d.pelayanan_id = ? ORDER BY d.pelayanan_detail_id', array(p('name')));
        break;
    case 'viewhistori':
        // "name" is the patient's index number; every visit of the patient counts.
        rows('SELECT d.pelayanan_detail_id AS detail_pelayanan_id, s.pasien_tanggal_kunjung, g.diagnosa_kode, g.diagnosa_nama, e.pegawai_nama
            FROM pelayanan_detail d JOIN pasien s ON s.pasien_id = d.pasien_id
            LEFT JOIN diagnosa g ON g.diagnosa_id = d.diagnosa_id LEFT JOIN pegawai e ON e.pegawai_id = d.pegawai_id
            WHERE s.pasien_nomor_indek = ? AND d.pelayanan_id IS NOT NULL ORDER BY d.pelayanan_detail_id DESC', array(p('name')));
        break;
    case 'create':
        // The item takes the service's patient and today's date and time.
        $now = q("SELECT date('now', 'localtime'), time('now', 'localtime')")->fetch(PDO::FETCH_NUM);
        write('INSERT INTO pelayanan_detail (pelayanan_id, pasien_id, tarif_pelayanan_id, diagnosa_id, pegawai_id,
                pelayanan_detail_tanggal, pelayanan_detail_jam)
            SELECT pelayanan_id, pasien_id, ?, ?, ?, ?, ? FROM pelayanan WHERE pelayanan_id = ?',
            array(p('tarifid'), p('diagnosaid'), p('pegawaiid'), $now[0], $now[1], p('pelayananid')));
        break;
    case 'delete':
        write('DELETE FROM pelayanan_detail WHERE pelayanan_detail_id = ?', array(p('id')), 'Data berhasil dihapus');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
