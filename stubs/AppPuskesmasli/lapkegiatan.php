<?php
// Stand-in for the puskesmas server (not part of the client): the month's activities report
// (Pelaporan_List on opening and btnKegiatan): visits, services and prescriptions.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'kegiatan':
        laporan('Laporan Kegiatan Puskesmas', array('Kegiatan', 'Jumlah'),
            "SELECT 'Kunjungan pasien', COUNT(*) FROM pasien WHERE " . bulan('pasien_tanggal_kunjung') . "
            UNION ALL SELECT 'Pelayanan', COUNT(*) FROM pelayanan WHERE " . bulan('pelayanan_tanggal') . "
            UNION ALL SELECT 'Resep', COUNT(*) FROM resep WHERE " . bulan('resep_tanggal'), false);
        break;
    default:
        echo 'Aksi tidak dikenal';
}
