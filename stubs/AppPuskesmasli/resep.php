<?php
// Stand-in for the puskesmas server (not part of the client): prescriptions (Resep_Pasien_List,
// 100 a page) and their drugs (Resep_Pasien_Popup). Drugs are kept per service ("pelayananid";
// viewresepdetail gets the service id as "name"); create numbers the service's prescription, or
// gives it the newly picked doctor when it already has one.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT r.resep_id, r.resep_nomor, l.pelayanan_nomor, s.pasien_nomor_indek, s.pasien_nomor_rekam_medis,
                s.pasien_nama, r.resep_tanggal, l.pelayanan_keluhan AS pasien_keluhan, r.pelayanan_id
            FROM resep r LEFT JOIN pelayanan l ON l.pelayanan_id = r.pelayanan_id
            LEFT JOIN pasien s ON s.pasien_id = l.pasien_id
            WHERE r.resep_nomor LIKE ? OR l.pelayanan_nomor LIKE ? OR s.pasien_nomor_indek LIKE ? OR s.pasien_nama LIKE ?
            ORDER BY r.resep_id DESC' . page(), array(like(), like(), like(), like()));
        break;
    case 'viewresepdetail':
        rows('SELECT d.resep_detail_id, o.obat_nama, s.satuan_obat_nama AS satuan_nama, d.resep_detail_jumlah, d.resep_detail_aturan
            FROM resep_detail d LEFT JOIN obat o ON o.obat_id = d.obat_id
            LEFT JOIN satuan_obat s ON s.satuan_obat_id = o.satuan_obat_id
            WHERE d.pelayanan_id = ? ORDER BY d.resep_detail_id', array(p('name')));
        break;
    case 'createitem':
        write('INSERT INTO resep_detail (pelayanan_id, obat_id, pegawai_id, resep_detail_jumlah, resep_detail_aturan)
            VALUES (?, ?, ?, ?, ?)', array(p('pelayananid'), p('obatid'), p('pegawaiid'), p('jumlah'), p('aturan')));
        break;
    case 'deleteitem':
        write('DELETE FROM resep_detail WHERE resep_detail_id = ?', array(p('id')), 'Data berhasil dihapus');
        break;
    case 'create':
        if (q('SELECT 1 FROM resep WHERE pelayanan_id = ?', array(p('pelayananid')))->fetch()) {
            write('UPDATE resep SET pegawai_id = ? WHERE pelayanan_id = ?', array(p('pegawaiid'), p('pelayananid')));
            break;
        }
        // Dated "yyyy-mm-dd" on the server's local clock, as the client's dates are.
        $today = q("SELECT date('now', 'localtime')")->fetchColumn();
        q('INSERT INTO resep (resep_tanggal, pelayanan_id, pegawai_id) VALUES (?, ?, ?)',
            array($today, p('pelayananid'), p('pegawaiid')));
        $id = $db->lastInsertId();
        write('UPDATE resep SET resep_nomor = ? WHERE resep_id = ?',
            array(sprintf('RSP-%s-%04d', str_replace('-', '', $today), $id), $id));
        break;
    case 'delete':
        q('DELETE FROM resep_detail WHERE pelayanan_id = (SELECT pelayanan_id FROM resep WHERE resep_id = ?)', array(p('id')));
        write('DELETE FROM resep WHERE resep_id = ?', array(p('id')), 'Data berhasil dihapus');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
