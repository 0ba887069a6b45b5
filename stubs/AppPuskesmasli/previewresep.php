<?php
// Stand-in for the puskesmas server (not part of the client): the printed prescription
// (Resep_Pasien_Preview) of the service posted as "pelayananid": centre, patient, doctor, and
// every drug with its amount and dosage rule.
require __DIR__ . '/db.php';
function h($s) {
    return htmlspecialchars((string) $s);
}
switch ($aksi) {
    case 'hasilresep':
        $c = q('SELECT compani_nama, compani_alamat FROM compani ORDER BY compani_id LIMIT 1')->fetch() ?: array();
        $r = q('SELECT r.resep_nomor, r.resep_tanggal, g.pegawai_nama, l.pelayanan_nomor, s.pasien_nama, s.pasien_nomor_indek,
                s.pasien_nomor_rekam_medis, s.pasien_umur
            FROM pelayanan l LEFT JOIN resep r ON r.pelayanan_id = l.pelayanan_id
            LEFT JOIN pegawai g ON g.pegawai_id = r.pegawai_id LEFT JOIN pasien s ON s.pasien_id = l.pasien_id
            WHERE l.pelayanan_id = ?', array(p('pelayananid')))->fetch() ?: array();
        $items = q('SELECT o.obat_nama, s.satuan_obat_nama, d.resep_detail_jumlah, d.resep_detail_aturan
            FROM resep_detail d LEFT JOIN obat o ON o.obat_id = d.obat_id
            LEFT JOIN satuan_obat s ON s.satuan_obat_id = o.satuan_obat_id
            WHERE d.pelayanan_id = ? ORDER BY d.resep_detail_id', array(p('pelayananid')))->fetchAll();
        $v = function ($k) use ($r) { return isset($r[$k]) ? h($r[$k]) : ''; };
        echo '<html><head><title>Resep Pasien</title></head><body>';
        echo '<h2>' . h(isset($c['compani_nama']) ? $c['compani_nama'] : '') . '</h2><p>'
            . h(isset($c['compani_alamat']) ? $c['compani_alamat'] : '') . '</p><h3>RESEP</h3><table>';
        foreach (array('Nomor Resep' => 'resep_nomor', 'Tanggal' => 'resep_tanggal', 'Nomor Pelayanan' => 'pelayanan_nomor',
                'Dokter' => 'pegawai_nama', 'Nama Pasien' => 'pasien_nama', 'Nomor Indek' => 'pasien_nomor_indek',
                'Nomor Rekam Medis' => 'pasien_nomor_rekam_medis', 'Umur' => 'pasien_umur') as $label => $k) {
            echo '<tr><td>' . $label . '</td><td>: ' . $v($k) . '</td></tr>';
        }
        echo '</table><table border="1" cellspacing="0" cellpadding="4">'
            . '<tr><th>No</th><th>Nama Obat</th><th>Satuan</th><th>Jumlah</th><th>Aturan Minum</th></tr>';
        foreach ($items as $i => $d) {
            echo '<tr><td>' . ($i + 1) . '</td><td>' . h($d['obat_nama']) . '</td><td>' . h($d['satuan_obat_nama'])
                . '</td><td>' . h($d['resep_detail_jumlah']) . '</td><td>' . h($d['resep_detail_aturan']) . '</td></tr>';
        }
        echo '</table></body></html>';
        break;
    default:
        echo 'Aksi tidak dikenal';
}
