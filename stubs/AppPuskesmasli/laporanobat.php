<?php
// Stand-in for the puskesmas server (not part of the client): the month's drug needs report
// (Pelaporan_List btnKebutuhanObat): the amount of each drug in the month's prescriptions.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporanobat':
        laporan('Laporan Kebutuhan Obat', array('Obat', 'Jumlah'),
            'SELECT o.obat_nama, SUM(d.resep_detail_jumlah) FROM resep_detail d JOIN obat o ON o.obat_id = d.obat_id
            WHERE d.pelayanan_id IN (SELECT pelayanan_id FROM resep WHERE ' . bulan('resep_tanggal') . ')
            GROUP BY o.obat_id ORDER BY SUM(d.resep_detail_jumlah) DESC, o.obat_nama');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
