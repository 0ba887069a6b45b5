<?php
// Stand-in for the puskesmas server (not part of the client): the shared part of the monthly
// report pages that Pelaporan_List loads (lapkegiatan.php, laporan*.php). Each answers a plain
// HTML table for the posted "bulan" (sent as "03" by the buttons, "3" by Tampilkan) and "tahun".
require __DIR__ . '/db.php';

// A date column in the posted month; dates are kept as "yyyy-M-dd" (client) or "yyyy-mm-dd"
// (server). The :b1/:b2 parameters are bound by laporan().
function bulan($col) {
    return "($col LIKE :b1 OR $col LIKE :b2)";
}

// Answers the report: its rows (a label, then counts) and, unless $jumlah is false, a total of
// the first count column.
function laporan($judul, $kolom, $sql, $jumlah = true) {
    $b = (int) p('bulan');
    $t = (int) p('tahun');
    $rows = q($sql, array(':b1' => "$t-$b-%", ':b2' => sprintf('%d-%02d-%%', $t, $b)))->fetchAll(PDO::FETCH_NUM);
    echo "<html><body><h3>$judul</h3><p>Bulan $b Tahun $t</p><table border=\"1\">\n<tr><th>" . implode('</th><th>', $kolom) . "</th></tr>\n";
    $total = 0;
    foreach ($rows as $r) {
        $total += $r[1];
        echo '<tr><td>' . implode('</td><td>', array_map(function ($v) { return htmlspecialchars((string) $v); }, $r)) . "</td></tr>\n";
    }
    echo ($jumlah ? "<tr><td>Jumlah</td><td>$total</td></tr>\n" : '') . '</table></body></html>';
}
