<?php
// Stand-in for the puskesmas server (not part of the client): the month's visits per clinic
// (Pelaporan_List btnPoli).
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporan':
        laporan('Laporan Kunjungan Per Poli Klinik', array('Poli Klinik', 'Kunjungan'),
            'SELECT k.poliklinik_nama, COUNT(p.pasien_id) FROM poliklinik k
            LEFT JOIN pasien p ON p.poliklinik_id = k.poliklinik_id AND ' . bulan('p.pasien_tanggal_kunjung') . '
            GROUP BY k.poliklinik_id ORDER BY k.poliklinik_id');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
