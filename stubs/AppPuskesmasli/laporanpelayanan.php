<?php
// Stand-in for the puskesmas server (not part of the client): the month's services and their takings
// (Pelaporan_List btnPelayanan): each tariff's items and the sum of their prices.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporanpelayanan':
        laporan('Laporan Pelayanan', array('Pelayanan', 'Jumlah', 'Pendapatan'),
            'SELECT t.tarif_pelayanan_nama, COUNT(*), SUM(t.tarif_pelayanan_harga) FROM pelayanan_detail d
            JOIN tarif_pelayanan t ON t.tarif_pelayanan_id = d.tarif_pelayanan_id
            WHERE ' . bulan('d.pelayanan_detail_tanggal') . ' GROUP BY t.tarif_pelayanan_id ORDER BY t.tarif_pelayanan_nama');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
