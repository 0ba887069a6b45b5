<?php
// Stand-in for the puskesmas server (not part of the client): returning patients' visits
// (Pasien_Lama_Popup, _pasien.php). A new visit keeps the date of the patient's latest visit
// (same index number) as pasien_tanggal_kunjung_sebelumnya. view pages the returning visits,
// "name" on index number, record number and name; viewhistori lists every visit of the index
// number posted as "name".
require __DIR__ . '/_pasien.php';
switch ($aksi) {
    case 'view':
        rows(pasien_select(true) . 'WHERE s.pasien_tanggal_kunjung_sebelumnya IS NOT NULL AND (s.pasien_nomor_indek LIKE ?
            OR s.pasien_nomor_rekam_medis LIKE ? OR s.pasien_nama LIKE ?) ORDER BY s.pasien_id' . page(), array(like(), like(), like()));
        break;
    case 'viewhistori':
        rows('SELECT s.pasien_id, s.pasien_tanggal_kunjung, s.pasien_keluhan, r.jenis_perawatan_nama
            FROM pasien s LEFT JOIN jenis_perawatan r ON r.jenis_perawatan_id = s.jenis_perawatan_id
            WHERE s.pasien_nomor_indek = ? ORDER BY s.pasien_id', array(p('name')));
        break;
    case 'create':
        $last = q('SELECT pasien_tanggal_kunjung FROM pasien WHERE pasien_nomor_indek = ? ORDER BY pasien_id DESC LIMIT 1',
            array(p('nomorindek')))->fetchColumn();
        pasien_write($aksi, (string) $last);
        break;
    default:
        pasien_write($aksi);
}
