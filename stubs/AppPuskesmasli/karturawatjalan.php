<?php
// Stand-in for the puskesmas server (not part of the client): the outpatient card
// (karturawatjalan, from Pasien_Baru_List) and the patient history (riwayatpasien, from
// Pasien_Lama_List and Pasien_Riwayat) of the index number posted as "nomor", as an HTML page:
// the centre, the patient, the family card and its address, and every visit (with the history,
// the diagnoses of the visit's services).
require __DIR__ . '/_pasien.php';
function h($s) {
    return htmlspecialchars((string) $s);
}
$riwayat = $aksi == 'riwayatpasien';
if (!$riwayat && $aksi != 'karturawatjalan') {
    exit('Aksi tidak dikenal');
}
$judul = $riwayat ? 'Riwayat Pasien' : 'Kartu Rawat Jalan';
$visits = q(pasien_select() . 'WHERE s.pasien_nomor_indek = ? ORDER BY s.pasien_id', array(p('nomor')))->fetchAll();
$c = q('SELECT compani_nama, compani_alamat FROM compani ORDER BY compani_id LIMIT 1')->fetch();
echo "<html><head><title>$judul</title></head><body>\n<h2>" . h($c['compani_nama']) . '</h2><p>' . h($c['compani_alamat'])
    . "</p>\n<h3>$judul</h3>\n";
if (!$visits) {
    exit('<p>Pasien dengan nomor indek ' . h(p('nomor')) . " tidak ditemukan</p>\n</body></html>");
}
$s = end($visits);
$k = q('SELECT k.kartu_keluarga_nomor, k.kartu_keluarga_nama_kepala, k.kartu_keluarga_rt, k.kartu_keluarga_rw, d.desa_nama,
        kc.kecamatan_nama, kb.kabupaten_nama, pr.propinsi_nama
    FROM kartu_keluarga k LEFT JOIN desa d ON d.desa_id = k.desa_id LEFT JOIN kecamatan kc ON kc.kecamatan_id = k.kecamatan_id
    LEFT JOIN kabupaten kb ON kb.kabupaten_id = k.kabupaten_id LEFT JOIN propinsi pr ON pr.propinsi_id = k.propinsi_id
    WHERE k.kartu_keluarga_id = ?', array($s['kartu_keluarga_id']))->fetch() ?: array();
$k += array_fill_keys(array('kartu_keluarga_nomor', 'kartu_keluarga_nama_kepala', 'kartu_keluarga_rt', 'kartu_keluarga_rw',
    'desa_nama', 'kecamatan_nama', 'kabupaten_nama', 'propinsi_nama'), '');
$alamat = implode(', ', array_filter(array('RT ' . $k['kartu_keluarga_rt'] . ' / RW ' . $k['kartu_keluarga_rw'],
    $k['desa_nama'], $k['kecamatan_nama'], $k['kabupaten_nama'], $k['propinsi_nama'])));
$data = array('Nomor Indek' => $s['pasien_nomor_indek'], 'Nomor Rekam Medis' => $s['pasien_nomor_rekam_medis'],
    'Nama Pasien' => $s['pasien_nama'], 'Jenis Kelamin' => $s['pasien_jk'], 'Tanggal Lahir' => $s['pasien_tanggal_lahir'],
    'Umur' => $s['pasien_umur'], 'Pekerjaan' => $s['pekerjaan_nama'], 'Nomor Kartu Keluarga' => $k['kartu_keluarga_nomor'],
    'Nama Kepala Keluarga' => $k['kartu_keluarga_nama_kepala'], 'Status Keluarga' => $s['status_keluarga_nama'], 'Alamat' => $alamat);
echo "<table id=\"pasien\">\n";
foreach ($data as $label => $value) {
    echo '<tr><td>' . $label . '</td><td>' . h($value) . "</td></tr>\n";
}
$kolom = array('No', 'Tanggal Kunjung', 'Poli Klinik', 'Jenis Kunjungan', 'Jenis Pelayanan', 'Jenis Perawatan', 'Keluhan');
if ($riwayat) {
    $kolom[] = 'Diagnosa';
}
echo "</table>\n<table id=\"kunjungan\" border=\"1\">\n<tr><th>" . implode('</th><th>', $kolom) . "</th></tr>\n";
foreach ($visits as $i => $v) {
    $sel = array($i + 1, $v['pasien_tanggal_kunjung'], $v['poliklinik_nama'], $v['jenis_kunjungan_nama'],
        $v['jenis_pelayanan_nama'], $v['jenis_perawatan_nama'], $v['pasien_keluhan']);
    if ($riwayat) {
        $sel[] = q('SELECT GROUP_CONCAT(g.diagnosa_nama, \', \') FROM pelayanan v
                JOIN pelayanan_detail e ON e.pelayanan_id = v.pelayanan_id JOIN diagnosa g ON g.diagnosa_id = e.diagnosa_id
            WHERE v.pasien_id = ?', array($v['pasien_id']))->fetchColumn();
    }
    echo '<tr><td>' . implode('</td><td>', array_map('h', $sel)) . "</td></tr>\n";
}
echo "</table>\n</body></html>\n";
