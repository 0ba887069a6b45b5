<?php
// Stand-in for the puskesmas server (not part of the client): the payment of a service
// (Pelayanan_Pembayaran) and its receipt (Pembayaran_kwitansi). A service has at most one
// payment row; paying again replaces it.
require __DIR__ . '/db.php';
function h($s) {
    return htmlspecialchars((string) $s);
}
switch ($aksi) {
    case 'updatepelayanan':
        q('DELETE FROM pembayaran WHERE pelayanan_id = ?', array(p('pelayananid')));
        write('INSERT INTO pembayaran (pelayanan_id, pembayaran_tanggal, pembayaran_total, pembayaran_bayar, pembayaran_kembali)
            VALUES (?, date(\'now\', \'localtime\'), ?, ?, ?)', array(p('pelayananid'), p('total'), p('bayar'), p('kembali')));
        break;
    case 'laporan':
        // The receipt of the posted "pelayananid": its items and their total, and what was paid.
        $items = q('SELECT t.tarif_pelayanan_nama, g.diagnosa_nama, t.tarif_pelayanan_harga FROM pelayanan_detail d
            LEFT JOIN tarif_pelayanan t ON t.tarif_pelayanan_id = d.tarif_pelayanan_id
            LEFT JOIN diagnosa g ON g.diagnosa_id = d.diagnosa_id
            WHERE d.pelayanan_id = ? ORDER BY d.pelayanan_detail_id', array(p('pelayananid')))->fetchAll();
        if (!$items) {
            echo '<html><body><p>Tidak ada pembayaran</p></body></html>';
            break;
        }
        $c = q('SELECT compani_nama, compani_alamat FROM compani ORDER BY compani_id LIMIT 1')->fetch() ?: array();
        $s = q('SELECT l.pelayanan_nomor, l.pelayanan_tanggal, s.pasien_nama, s.pasien_nomor_indek FROM pelayanan l
            LEFT JOIN pasien s ON s.pasien_id = l.pasien_id WHERE l.pelayanan_id = ?', array(p('pelayananid')))->fetch() ?: array();
        $b = q('SELECT pembayaran_bayar, pembayaran_kembali FROM pembayaran WHERE pelayanan_id = ?',
            array(p('pelayananid')))->fetch() ?: array('pembayaran_bayar' => 0, 'pembayaran_kembali' => 0);
        $v = function ($a, $k) { return isset($a[$k]) ? h($a[$k]) : ''; };
        echo '<html><head><title>Kwitansi</title></head><body><h2>' . $v($c, 'compani_nama') . '</h2><p>' . $v($c, 'compani_alamat')
            . '</p><h3>KWITANSI PEMBAYARAN</h3><table><tr><td>Nomor Pelayanan</td><td>: ' . $v($s, 'pelayanan_nomor') . '</td></tr>'
            . '<tr><td>Tanggal</td><td>: ' . $v($s, 'pelayanan_tanggal') . '</td></tr>'
            . '<tr><td>Nama Pasien</td><td>: ' . $v($s, 'pasien_nama') . '</td></tr>'
            . '<tr><td>Nomor Indek</td><td>: ' . $v($s, 'pasien_nomor_indek') . '</td></tr></table>'
            . '<table border="1" cellspacing="0" cellpadding="4"><tr><th>No</th><th>Pelayanan</th><th>Diagnosa</th><th>Harga</th></tr>';
        $total = 0;
        foreach ($items as $i => $d) {
            $total += $d['tarif_pelayanan_harga'];
            echo '<tr><td>' . ($i + 1) . '</td><td>' . h($d['tarif_pelayanan_nama']) . '</td><td>' . h($d['diagnosa_nama'])
                . '</td><td>' . h($d['tarif_pelayanan_harga']) . '</td></tr>';
        }
        echo '<tr><td colspan="3">Total</td><td>' . $total . '</td></tr>'
            . '<tr><td colspan="3">Bayar</td><td>' . h($b['pembayaran_bayar']) . '</td></tr>'
            . '<tr><td colspan="3">Kembali</td><td>' . h($b['pembayaran_kembali']) . '</td></tr></table></body></html>';
        break;
    default:
        echo 'Aksi tidak dikenal';
}
