<?php
// Stand-in for the puskesmas server (not part of the client): the login. With no aksi it only
// answers that the server runs (CekServer); thislogin answers the matching user's row, or [].
require __DIR__ . '/db.php';
switch ($aksi) {
    case '':
        echo 'Server puskesmas aktif';
        break;
    case 'thislogin':
        $id = 0;
        foreach (q('SELECT user_id, user_pass FROM user WHERE user_nama = ?', array(p('user')))->fetchAll() as $u) {
            if (password_verify(p('pass'), $u['user_pass'])) {
                $id = $u['user_id'];
            }
        }
        rows('SELECT u.user_id, u.user_nama, u.user_akses, k.poliklinik_nama, u.poliklinik_id
            FROM user u LEFT JOIN poliklinik k ON k.poliklinik_id = u.poliklinik_id WHERE u.user_id = ?', array($id));
        break;
    default:
        echo 'Aksi tidak dikenal';
}
