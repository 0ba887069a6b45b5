<?php
// Stand-in for the puskesmas server (not part of the client): the month's new-patient visits by sex
// (Pelaporan_List btnKunjunganBaru): visits with no earlier visit date.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporankunjungan':
        laporan('Laporan Kunjungan Baru', array('Jenis Kelamin', 'Kunjungan'),
            'SELECT pasien_jk, COUNT(*) FROM pasien WHERE pasien_tanggal_kunjung_sebelumnya IS NULL
            AND ' . bulan('pasien_tanggal_kunjung') . ' GROUP BY pasien_jk ORDER BY pasien_jk');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
