<?php
// Stand-in for the puskesmas server (not part of the client): the month's referrals by hospital
// (Pelaporan_List btnRujukan).
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporan':
        laporan('Laporan Rujukan', array('Rumah Sakit', 'Rujukan'),
            'SELECT rujukan_rumah_sakit, COUNT(*) FROM rujukan WHERE ' . bulan('rujukan_tanggal') . '
            GROUP BY rujukan_rumah_sakit ORDER BY rujukan_rumah_sakit');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
