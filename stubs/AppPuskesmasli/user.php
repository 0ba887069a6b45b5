<?php
// Stand-in for the puskesmas server (not part of the client): users and their roles
// (User_Popup). Passwords are kept as password_hash().
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows('SELECT u.user_id, u.user_nama, u.user_akses, k.poliklinik_nama, u.poliklinik_id
            FROM user u LEFT JOIN poliklinik k ON k.poliklinik_id = u.poliklinik_id
            WHERE u.user_nama LIKE ? ORDER BY u.user_id', array(like()));
        break;
    case 'create':
        write('INSERT INTO user (user_nama, user_pass, user_akses, poliklinik_id) VALUES (?, ?, ?, ?)',
            array(p('user'), password_hash(p('pass'), PASSWORD_DEFAULT), p('hak'), p('poliklinikid')));
        break;
    case 'delete':
        write('DELETE FROM user WHERE user_id = ?', array(p('id')), 'Data berhasil dihapus');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
