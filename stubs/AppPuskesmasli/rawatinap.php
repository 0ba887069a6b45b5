<?php
// Stand-in for the puskesmas server (not part of the client): inpatient care. view lists the
// patients in care: visits with an inpatient room whose latest examination (if any) leaves them
// "Menjalani Perawatan" or blank; any other condition (Sembuh, Rujuk, ...) ends the stay.
// Examinations come from Rawat_Inap_Popup; charged items (Rawat_Inap_Item) are pelayanan_detail
// rows with pasien_id and no pelayanan_id. Rawat_Inap_Item's Simpan posts nothing, so the server
// cannot tell saved items from unsaved ones: deleteitem (sent when the form closes without Simpan
// after a tariff was picked) removes all of the patient's charged items.
require __DIR__ . '/db.php';
switch ($aksi) {
    case 'view':
        rows("SELECT p.pasien_id, p.pasien_nomor_indek, p.pasien_nomor_rekam_medis, p.pasien_nama, p.pasien_tanggal_kunjung,
                p.pasien_tanggal_lahir, p.pasien_umur, p.pasien_keluhan, jp.jenis_perawatan_nama, k.kamar_nama,
                jk.jenis_kunjungan_nama, jl.jenis_pelayanan_nama, pk.poliklinik_nama, pj.pekerjaan_jenis_nama, pe.pekerjaan_nama,
                sk.status_keluarga_nama, kk.kartu_keluarga_nama_kepala, kk.kartu_keluarga_nomor, d.desa_nama, p.pasien_rt AS kartu_keluarga_rt,
                p.pasien_rw AS kartu_keluarga_rw, p.kartu_keluarga_id, p.jenis_perawatan_id, p.kamar_id, p.jenis_kunjungan_id,
                p.jenis_pelayanan_id, p.desa_id, p.status_keluarga_id, p.poliklinik_id, p.pekerjaan_jenis_id, p.pekerjaan_id
            FROM pasien p JOIN kamar k ON k.kamar_id = p.kamar_id
            LEFT JOIN jenis_perawatan jp ON jp.jenis_perawatan_id = p.jenis_perawatan_id
            LEFT JOIN jenis_kunjungan jk ON jk.jenis_kunjungan_id = p.jenis_kunjungan_id
            LEFT JOIN jenis_pelayanan jl ON jl.jenis_pelayanan_id = p.jenis_pelayanan_id
            LEFT JOIN poliklinik pk ON pk.poliklinik_id = p.poliklinik_id
            LEFT JOIN pekerjaan_jenis pj ON pj.pekerjaan_jenis_id = p.pekerjaan_jenis_id
            LEFT JOIN pekerjaan pe ON pe.pekerjaan_id = p.pekerjaan_id
            LEFT JOIN status_keluarga sk ON sk.status_keluarga_id = p.status_keluarga_id
            LEFT JOIN kartu_keluarga kk ON kk.kartu_keluarga_id = p.kartu_keluarga_id
            LEFT JOIN desa d ON d.desa_id = p.desa_id
            WHERE (p.pasien_nomor_indek LIKE ? OR p.pasien_nama LIKE ?)
                AND COALESCE((SELECT r.rawat_inap_keadaan FROM rawat_inap r WHERE r.pasien_id = p.pasien_id
                    ORDER BY r.rawat_inap_id DESC LIMIT 1), '') IN ('', 'Menjalani Perawatan')
            ORDER BY p.pasien_id" . page(), array(like(), like()));
        break;
    case 'createdetail':
        write('INSERT INTO rawat_inap (pasien_id, pegawai_id, rawat_inap_keluhan, rawat_inap_riwayat_sekarang, rawat_inap_riwayat_dulu,
                rawat_inap_tensi, rawat_inap_nadi, rawat_inap_respirasi, rawat_inap_suhu, rawat_inap_bb, rawat_inap_thorax,
                rawat_inap_abdomen, rawat_inap_diagnosa_sementara, rawat_inap_diagnosa_akhir, rawat_inap_tanggal, rawat_inap_jam,
                rawat_inap_keadaan) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)',
            array(p('pasienid'), p('pegawaiid'), p('keluhan'), p('sekarang'), p('dulu'), p('tensi'), p('nadi'), p('respirasi'),
                p('suhu'), p('bb'), p('thorax'), p('abdomen'), p('sementara'), p('akhir'), p('tanggal'), p('jam'), p('keadaaan')));
        break;
    case 'itemdetail':
        write('INSERT INTO pelayanan_detail (pasien_id, tarif_pelayanan_id, pelayanan_detail_tanggal, pelayanan_detail_jam)
            VALUES (?, ?, ?, ?)', array(p('pasienid'), p('tarif'), p('tanggal'), p('jam')));
        break;
    case 'loaditem':
        // "name" is the patient's id (Rawat_Inap_Item's TIDPASIEN).
        rows('SELECT d.pelayanan_detail_id, t.tarif_pelayanan_nama, t.tarif_pelayanan_harga
            FROM pelayanan_detail d LEFT JOIN tarif_pelayanan t ON t.tarif_pelayanan_id = d.tarif_pelayanan_id
            WHERE d.pasien_id = ? AND d.pelayanan_id IS NULL ORDER BY d.pelayanan_detail_id', array(p('name')));
        break;
    case 'deleteitem':
        write('DELETE FROM pelayanan_detail WHERE pasien_id = ? AND pelayanan_id IS NULL', array(p('id')), 'Data berhasil dihapus');
        break;
    default:
        echo 'Aksi tidak dikenal';
}
