<?php
// Stand-in for the puskesmas server (not part of the client): patient visits (_pasien.php);
// Pasien_Baru_Popup registers a new patient, a visit with no earlier visit date. view pages the
// registrations, "name" on index number, record number and name; viewpasienhistori lists every
// visit of the index number posted as "name"; viewperpoli the visits on "tanggal" (one clinic
// when "poliklinikid" is set); filterdata and filterdatapasienlama those of them whose name,
// index number or village ("filter") holds "param".
require __DIR__ . '/_pasien.php';
$day = 'WHERE s.pasien_tanggal_kunjung = ? AND (? = \'\' OR s.poliklinik_id = ?) ';
$filters = array('nama' => 's.pasien_nama', 'nomor indek' => 's.pasien_nomor_indek', 'desa' => 'd.desa_nama');
switch ($aksi) {
    case 'view':
        rows(pasien_select() . 'WHERE s.pasien_tanggal_kunjung_sebelumnya IS NULL AND (s.pasien_nomor_indek LIKE ?
            OR s.pasien_nomor_rekam_medis LIKE ? OR s.pasien_nama LIKE ?) ORDER BY s.pasien_id' . page(), array(like(), like(), like()));
        break;
    case 'viewpasienhistori':
        rows(pasien_select() . 'WHERE s.pasien_nomor_indek = ? ORDER BY s.pasien_id', array(p('name')));
        break;
    case 'viewperpoli':
        rows(pasien_select() . $day . 'ORDER BY s.pasien_id', array(p('tanggal'), p('poliklinikid'), p('poliklinikid')));
        break;
    case 'filterdata':
    case 'filterdatapasienlama':
        $column = isset($filters[p('filter')]) ? $filters[p('filter')] : 's.pasien_nama';
        rows(pasien_select() . $day . "AND $column LIKE ? ORDER BY s.pasien_id",
            array(p('tanggal'), p('poliklinikid'), p('poliklinikid'), '%' . p('param') . '%'));
        break;
    default:
        pasien_write($aksi);
}
