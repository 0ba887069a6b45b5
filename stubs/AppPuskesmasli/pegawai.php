<?php
// Stand-in for the puskesmas server (not part of the client): staff and doctors (Dokter_Popup);
// "name" filters on NIP and name.
require __DIR__ . '/db.php';
$fields = array(p('kode'), p('nama'), p('telepon'), p('email'), p('alamat'), p('tanggallahir'),
    p('tempatlahir'), p('jeniskelamin'), p('jabatanid'));
switch ($aksi) {
    case 'view':
        rows('SELECT g.pegawai_id, g.pegawai_nip, g.pegawai_nama, j.jabatan_nama, g.pegawai_jk, g.pegawai_tempat_lahir,
                g.pegawai_tanggal_lahir, g.pegawai_telepon, g.pegawai_email, g.pegawai_alamat, g.jabatan_id
            FROM pegawai g LEFT JOIN jabatan j ON j.jabatan_id = g.jabatan_id
            WHERE g.pegawai_nip LIKE ? OR g.pegawai_nama LIKE ? ORDER BY g.pegawai_id', array(like(), like()));
        break;
    case 'create':
        write('INSERT INTO pegawai (pegawai_nip, pegawai_nama, pegawai_telepon, pegawai_email, pegawai_alamat,
                pegawai_tanggal_lahir, pegawai_tempat_lahir, pegawai_jk, jabatan_id) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)', $fields);
        break;
    case 'update':
        $fields[] = p('id');
        write('UPDATE pegawai SET pegawai_nip = ?, pegawai_nama = ?, pegawai_telepon = ?, pegawai_email = ?, pegawai_alamat = ?,
                pegawai_tanggal_lahir = ?, pegawai_tempat_lahir = ?, pegawai_jk = ?, jabatan_id = ? WHERE pegawai_id = ?',
            $fields, 'Data berhasil diubah');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
