<?php
// Stand-in for the puskesmas server (not part of the client): the BPJS referral letter that
// Rujuakan_BPJS_Popup navigates to with its values in the query string. The letter is recorded
// in rujukan (jenis "bpjs") for the referral report each time it is asked for.
require __DIR__ . '/db.php';
function g($k) {
    return isset($_GET[$k]) ? $_GET[$k] : '';
}
function h($s) {
    return htmlspecialchars((string) $s);
}
switch ($aksi) {
    case 'bpjs':
        q('INSERT INTO rujukan (rujukan_jenis, rujukan_tanggal, pasien_id, rujukan_nomor, rujukan_rumah_sakit, diagnosa_id,
                poliklinik_id, rujukan_terapi, pegawai_id, rujukan_nomor_bpjs, rujukan_umur)
            VALUES (\'bpjs\', date(\'now\', \'localtime\'), ?, ?, ?, ?, ?, ?, ?, ?, ?)',
            array(g('pasienid'), g('nomorrujuk'), g('rumahsakit'), g('diagnosaid'), g('poliklinikid'), g('keterangan'),
                g('pegawaiid'), g('nomorbpjs'), g('umur')));
        $c = q('SELECT compani_nama, compani_alamat FROM compani ORDER BY compani_id LIMIT 1')->fetch() ?: array();
        echo '<html><head><title>Surat Rujukan BPJS</title></head><body><h2>'
            . h(isset($c['compani_nama']) ? $c['compani_nama'] : '') . '</h2><p>' . h(isset($c['compani_alamat']) ? $c['compani_alamat'] : '')
            . '</p><h3>SURAT RUJUKAN BPJS KESEHATAN</h3><p>Nomor: ' . h(g('nomorrujuk')) . '</p><p>Kepada Yth. dokter '
            . h(g('namapoliklinik')) . ' ' . h(g('rumahsakit')) . '</p><p>Mohon pemeriksaan dan penanganan lebih lanjut pasien:</p><table>';
        foreach (array('Nama' => 'namapasien', 'Umur' => 'umur', 'Nomor BPJS' => 'nomorbpjs', 'Diagnosa' => 'namadiagnosa',
                'Keterangan' => 'keterangan') as $label => $k) {
            echo '<tr><td>' . $label . '</td><td>: ' . h(g($k)) . '</td></tr>';
        }
        echo '</table><p>Dokter pemeriksa</p><p>' . h(g('namadokter')) . '</p></body></html>';
        break;
    default:
        echo 'Aksi tidak dikenal';
}
