<?php
// Stand-in for the puskesmas server (not part of the client): the month's visits by service kind
// (Pelaporan_List btnPBInonPBI): general, BPJS PBI and BPJS non-PBI.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporan':
        laporan('Laporan Pelayanan PBI dan Non PBI', array('Jenis Pelayanan', 'Kunjungan'),
            'SELECT j.jenis_pelayanan_nama, COUNT(p.pasien_id) FROM jenis_pelayanan j
            LEFT JOIN pasien p ON p.jenis_pelayanan_id = j.jenis_pelayanan_id AND ' . bulan('p.pasien_tanggal_kunjung') . '
            GROUP BY j.jenis_pelayanan_id ORDER BY j.jenis_pelayanan_id');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
