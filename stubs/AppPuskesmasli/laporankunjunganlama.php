<?php
// Stand-in for the puskesmas server (not part of the client): the month's returning visits by sex
// (Pelaporan_List btnKununganLama): visits with an earlier visit date.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporankunjungan':
        laporan('Laporan Kunjungan Lama', array('Jenis Kelamin', 'Kunjungan'),
            'SELECT pasien_jk, COUNT(*) FROM pasien WHERE pasien_tanggal_kunjung_sebelumnya IS NOT NULL
            AND ' . bulan('pasien_tanggal_kunjung') . ' GROUP BY pasien_jk ORDER BY pasien_jk');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
