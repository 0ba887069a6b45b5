<?php
// Stand-in for the puskesmas server (not part of the client): services, i.e. a patient's visit
// registered at a clinic (Pelayanan_Popup, Pelayanan_List, Pelayanan_Select_List, Dashboard_List),
// and the referral letter of Rujukan_Popup. A service is numbered by the server
// ("PL" + yyyymmdd + a 4-digit count of the day) and dated "yyyy-mm-dd".
require __DIR__ . '/db.php';
function h($s) {
    return htmlspecialchars((string) $s);
}
// Today on the server's clock as the client sees it (local time, "yyyy-mm-dd").
$today = q("SELECT date('now', 'localtime')")->fetchColumn();
// The columns of ThisPelayananField, in order; the complaint is the service's own.
$select = 'SELECT l.pelayanan_id, l.pelayanan_nomor, s.pasien_nomor_indek, s.pasien_nama, s.pasien_nomor_rekam_medis,
        s.pasien_umur, l.pelayanan_keluhan AS pasien_keluhan, l.pelayanan_terapi, jp.jenis_pelayanan_nama,
        jk.jenis_kunjungan_nama, pk.poliklinik_nama, d.desa_nama, kc.kecamatan_nama, l.pasien_id
    FROM pelayanan l LEFT JOIN pasien s ON s.pasien_id = l.pasien_id
    LEFT JOIN jenis_pelayanan jp ON jp.jenis_pelayanan_id = s.jenis_pelayanan_id
    LEFT JOIN jenis_kunjungan jk ON jk.jenis_kunjungan_id = s.jenis_kunjungan_id
    LEFT JOIN poliklinik pk ON pk.poliklinik_id = l.poliklinik_id
    LEFT JOIN desa d ON d.desa_id = s.desa_id LEFT JOIN kecamatan kc ON kc.kecamatan_id = d.kecamatan_id';
// The posted day ("yyyy-M-dd") and, when "poliklinikid" is set, that clinic.
$day = ' WHERE l.pelayanan_tanggal = ? AND (? = \'\' OR l.poliklinik_id = ?)';
$dayParams = array(date('Y-m-d', strtotime(p('tanggal'))), p('poliklinikid'), p('poliklinikid'));
switch ($aksi) {
    case 'view':
        rows($select . ' WHERE l.pelayanan_nomor LIKE ? OR s.pasien_nomor_indek LIKE ? OR s.pasien_nama LIKE ?
            ORDER BY l.pelayanan_id DESC' . page(), array(like(), like(), like()));
        break;
    case 'viewperpoli':
    case 'viewforresep':
        rows($select . $day . ' ORDER BY l.pelayanan_id', $dayParams);
        break;
    case 'filterdata':
        $cols = array('nama' => 's.pasien_nama', 'nomor indek' => 's.pasien_nomor_indek', 'desa' => 'd.desa_nama');
        $col = isset($cols[p('filter')]) ? $cols[p('filter')] : 's.pasien_nama';
        $dayParams[] = '%' . p('param') . '%';
        rows($select . $day . " AND $col LIKE ? ORDER BY l.pelayanan_id", $dayParams);
        break;
    case 'create':
        $last = q('SELECT MAX(CAST(substr(pelayanan_nomor, 11) AS INTEGER)) FROM pelayanan WHERE pelayanan_tanggal = ?',
            array($today))->fetchColumn();
        write('INSERT INTO pelayanan (pelayanan_nomor, pelayanan_tanggal, pasien_id, poliklinik_id, pekerjaan_id, pelayanan_keluhan)
            VALUES (?, ?, ?, ?, ?, ?)', array('PL' . str_replace('-', '', $today) . sprintf('%04d', $last + 1), $today, p('pasienid'),
            p('poliklinikid'), p('pekerjaanid'), p('keluhan')));
        break;
    case 'delete':
        q('DELETE FROM pelayanan_detail WHERE pelayanan_id = ?', array(p('id')));
        write('DELETE FROM pelayanan WHERE pelayanan_id = ?', array(p('id')), 'Data berhasil dihapus');
        break;
    case 'suratrujukan':
        // Rujukan_Popup navigates here with the values in the query string; the letter is
        // recorded for the referral report each time it is asked for.
        $g = function ($k) { return isset($_GET[$k]) ? $_GET[$k] : ''; };
        q('INSERT INTO rujukan (rujukan_jenis, rujukan_tanggal, pasien_id, rujukan_nomor, rujukan_rumah_sakit, diagnosa_id,
                poliklinik_id, rujukan_terapi) VALUES (\'umum\', ?, ?, ?, ?, ?, ?, ?)',
            array($today, $g('pasienid'), $g('nomorrujuk'), $g('rumahsakit'), $g('diagnosaid'), $g('poliklinikid'), $g('terapi')));
        $c = q('SELECT compani_nama, compani_alamat FROM compani ORDER BY compani_id LIMIT 1')->fetch() ?: array();
        $s = q('SELECT s.pasien_nama, s.pasien_nomor_indek, s.pasien_umur, s.pasien_jk, d.desa_nama FROM pasien s
            LEFT JOIN desa d ON d.desa_id = s.desa_id WHERE s.pasien_id = ?', array($g('pasienid')))->fetch() ?: array();
        $dg = q('SELECT diagnosa_kode, diagnosa_nama FROM diagnosa WHERE diagnosa_id = ?', array($g('diagnosaid')))->fetch() ?: array();
        $pk = q('SELECT poliklinik_nama FROM poliklinik WHERE poliklinik_id = ?', array($g('poliklinikid')))->fetchColumn();
        $v = function ($a, $k) { return isset($a[$k]) ? h($a[$k]) : ''; };
        echo '<html><head><title>Surat Rujukan</title></head><body><h2>' . $v($c, 'compani_nama') . '</h2><p>'
            . $v($c, 'compani_alamat') . '</p><h3>SURAT RUJUKAN</h3><p>Nomor: ' . h($g('nomorrujuk')) . '</p>'
            . '<p>Kepada Yth. dokter ' . h($pk) . ' ' . h($g('rumahsakit')) . '</p><p>Mohon pemeriksaan dan penanganan lebih lanjut pasien:</p><table>'
            . '<tr><td>Nama</td><td>: ' . $v($s, 'pasien_nama') . '</td></tr>'
            . '<tr><td>Nomor Indek</td><td>: ' . $v($s, 'pasien_nomor_indek') . '</td></tr>'
            . '<tr><td>Umur</td><td>: ' . $v($s, 'pasien_umur') . '</td></tr>'
            . '<tr><td>Jenis Kelamin</td><td>: ' . $v($s, 'pasien_jk') . '</td></tr>'
            . '<tr><td>Alamat</td><td>: ' . $v($s, 'desa_nama') . '</td></tr>'
            . '<tr><td>Diagnosa</td><td>: ' . $v($dg, 'diagnosa_kode') . ' ' . $v($dg, 'diagnosa_nama') . '</td></tr>'
            . '<tr><td>Terapi</td><td>: ' . h($g('terapi')) . '</td></tr></table><p>Tanggal ' . $today . '</p></body></html>';
        break;
    default:
        echo 'Aksi tidak dikenal';
}
