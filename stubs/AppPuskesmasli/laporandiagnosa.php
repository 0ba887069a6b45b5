<?php
// Stand-in for the puskesmas server (not part of the client): the month's diagnoses and their counts
// (Pelaporan_List btnDiagnosaLapor), from the service items.
require __DIR__ . '/_laporan.php';
switch ($aksi) {
    case 'laporandiagnosa':
        laporan('Laporan Per Hasil Diagnosa', array('Diagnosa', 'Jumlah'),
            'SELECT g.diagnosa_nama, COUNT(*) FROM pelayanan_detail d JOIN diagnosa g ON g.diagnosa_id = d.diagnosa_id
            WHERE ' . bulan('d.pelayanan_detail_tanggal') . ' GROUP BY g.diagnosa_id ORDER BY COUNT(*) DESC, g.diagnosa_nama');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
