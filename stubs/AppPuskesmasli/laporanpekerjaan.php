<?php
// Stand-in for the puskesmas server (not part of the client): the month's visits by the patients' job
// (Pelaporan_List btnPekerjaan).
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporan':
        laporan('Laporan Kunjungan Per Pekerjaan', array('Pekerjaan', 'Kunjungan'),
            'SELECT k.pekerjaan_nama, COUNT(p.pasien_id) FROM pekerjaan k
            LEFT JOIN pasien p ON p.pekerjaan_id = k.pekerjaan_id AND ' . bulan('p.pasien_tanggal_kunjung') . '
            GROUP BY k.pekerjaan_id ORDER BY k.pekerjaan_id');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
