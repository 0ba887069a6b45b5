<?php
// Stand-in for the puskesmas server (not part of the client): family cards (Kartu_Keluarga_Popup,
// also from Pasien_Baru_Popup), 100 a page; viewanggota lists the members of the card whose id
// is posted as "name".
require __DIR__ . '/db.php';
$fields = array(p('nomor'), p('nomorindek'), p('nama'), p('rt'), p('rw'), p('kodepos'),
    p('propinsiid'), p('kabupatenid'), p('kecamatanid'), p('desaid'));
switch ($aksi) {
    case 'view':
        rows('SELECT k.kartu_keluarga_id, k.kartu_keluarga_nomor, k.kartu_keluarga_nomor_indek, k.kartu_keluarga_nama_kepala,
                k.kartu_keluarga_kode_pos, d.desa_nama, k.kartu_keluarga_rt, k.kartu_keluarga_rw, kc.kecamatan_nama,
                kb.kabupaten_nama, pr.propinsi_nama, k.desa_id, k.kecamatan_id, k.kabupaten_id, k.propinsi_id
            FROM kartu_keluarga k LEFT JOIN desa d ON d.desa_id = k.desa_id
            LEFT JOIN kecamatan kc ON kc.kecamatan_id = k.kecamatan_id
            LEFT JOIN kabupaten kb ON kb.kabupaten_id = k.kabupaten_id
            LEFT JOIN propinsi pr ON pr.propinsi_id = k.propinsi_id
            WHERE k.kartu_keluarga_nomor LIKE ? OR k.kartu_keluarga_nomor_indek LIKE ? OR k.kartu_keluarga_nama_kepala LIKE ?
            ORDER BY k.kartu_keluarga_id' . page(), array(like(), like(), like()));
        break;
    case 'viewanggota':
        rows('SELECT a.anggota_keluarga_id, k.kartu_keluarga_nomor, a.anggota_keluarga_nomor_indek, a.anggota_keluarga_nik,
                a.anggota_keluarga_nama, a.anggota_keluarga_jk, a.anggota_keluarga_tempat_lahir, a.anggota_keluarga_tanggal_lahir,
                a.anggota_keluarga_agama, a.anggota_keluarga_pendidikan, p.pekerjaan_nama, a.anggota_keluarga_status_perkawinan,
                s.status_keluarga_nama, a.anggota_keluarga_kewarganegaraan, a.anggota_keluarga_ibu, a.anggota_keluarga_ayah,
                a.kartu_keluarga_id, a.pekerjaan_id, a.status_keluarga_id
            FROM anggota_keluarga a LEFT JOIN kartu_keluarga k ON k.kartu_keluarga_id = a.kartu_keluarga_id
            LEFT JOIN pekerjaan p ON p.pekerjaan_id = a.pekerjaan_id
            LEFT JOIN status_keluarga s ON s.status_keluarga_id = a.status_keluarga_id
            WHERE a.kartu_keluarga_id = ? ORDER BY a.anggota_keluarga_nomor_indek' . page(), array(p('name')));
        break;
    case 'create':
        write('INSERT INTO kartu_keluarga (kartu_keluarga_nomor, kartu_keluarga_nomor_indek, kartu_keluarga_nama_kepala,
                kartu_keluarga_rt, kartu_keluarga_rw, kartu_keluarga_kode_pos, propinsi_id, kabupaten_id, kecamatan_id, desa_id)
            VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE kartu_keluarga SET kartu_keluarga_nomor = ?, kartu_keluarga_nomor_indek = ?, kartu_keluarga_nama_kepala = ?,
                kartu_keluarga_rt = ?, kartu_keluarga_rw = ?, kartu_keluarga_kode_pos = ?, propinsi_id = ?, kabupaten_id = ?,
                kecamatan_id = ?, desa_id = ? WHERE kartu_keluarga_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
