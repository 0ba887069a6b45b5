<?php
// Stand-in for the puskesmas server (not part of the client): family-card members
// (Anggota_Keluarga_Popup), 100 a page; "name" filters on index number, NIK and name.
require __DIR__ . '/db.php';
$fields = array(p('kartukeluargaid'), p('statuskeluargaid'), p('pekerjaanid'), p('nomorindek'), p('nik'), p('nama'),
    p('jk'), p('tanggallahir'), p('tempatlahir'), p('agama'), p('pendidikan'), p('statusperkawinan'),
    p('kewarganegaraan'), p('ibu'), p('ayah'));
$columns = 'kartu_keluarga_id, status_keluarga_id, pekerjaan_id, anggota_keluarga_nomor_indek, anggota_keluarga_nik,
    anggota_keluarga_nama, anggota_keluarga_jk, anggota_keluarga_tanggal_lahir, anggota_keluarga_tempat_lahir,
    anggota_keluarga_agama, anggota_keluarga_pendidikan, anggota_keluarga_status_perkawinan,
    anggota_keluarga_kewarganegaraan, anggota_keluarga_ibu, anggota_keluarga_ayah';
switch ($aksi) {
    case 'view':
        rows('SELECT a.anggota_keluarga_id, k.kartu_keluarga_nomor, a.anggota_keluarga_nomor_indek, a.anggota_keluarga_nik,
                a.anggota_keluarga_nama, a.anggota_keluarga_jk, a.anggota_keluarga_tempat_lahir, a.anggota_keluarga_tanggal_lahir,
                a.anggota_keluarga_agama, a.anggota_keluarga_pendidikan, p.pekerjaan_nama, a.anggota_keluarga_status_perkawinan,
                s.status_keluarga_nama, a.anggota_keluarga_kewarganegaraan, a.anggota_keluarga_ibu, a.anggota_keluarga_ayah,
                a.kartu_keluarga_id, a.pekerjaan_id, a.status_keluarga_id
            FROM anggota_keluarga a LEFT JOIN kartu_keluarga k ON k.kartu_keluarga_id = a.kartu_keluarga_id
            LEFT JOIN pekerjaan p ON p.pekerjaan_id = a.pekerjaan_id
            LEFT JOIN status_keluarga s ON s.status_keluarga_id = a.status_keluarga_id
            WHERE a.anggota_keluarga_nomor_indek LIKE ? OR a.anggota_keluarga_nik LIKE ? OR a.anggota_keluarga_nama LIKE ?
            ORDER BY a.anggota_keluarga_id' . page(), array(like(), like(), like()));
        break;
    case 'create':
        write("INSERT INTO anggota_keluarga ($columns) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE anggota_keluarga SET (' . $columns . ') = (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)
            WHERE anggota_keluarga_id = ?', $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
