' Edits one service tariff: code, name, two fee parts whose sum fills the price box, a tariff type
' picked in a separate dialog, and a note. Saving posts these fields through the shared
' CreateItemData collection. The create or update action is chosen by the mode held in ThisFor and
' ThisForForm.
Imports System.Web.Script.Serialization
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class Tarif_Pelayanan_Popup

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only code and name are required; the fee boxes may be empty and are sent exactly as
        ' typed.
        If TKODE.Text = "" Or TNAMA.Text = "" Then
            MsgBox("Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
        Else
            'send
            CreateItemData.Clear()
            CreateItemData.Add("kode", TKODE.Text)
            CreateItemData.Add("nama", TNAMA.Text)
            CreateItemData.Add("harga", THARGA.Text)
            CreateItemData.Add("sarana", TSARANA.Text)
            CreateItemData.Add("alat", TPERALATAN.Text)


            'kategori id
            CreateItemData.Add("tarifjenis", ThisTarifJenisId)
            CreateItemData.Add("keterangan", TKETERANGAN.Text)
            ' Add mode wins if either flag says add; when ThisFor is neither add nor edit and
            ' ThisForForm is not add, nothing is sent.
            If ThisFor = "add" Or ThisForForm = "add" Then
                'simpan data 
                SaveDataForm(Me, "http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/tarifpelayanan.php?aksi=create")
            ElseIf ThisFor = "edit" Then
                ' Only updates carry the record id, appended after the other fields.
                CreateItemData.Add("id", ThisTarifPelayanaId)
                'edit data
                EditDataForm(Me, "http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/tarifpelayanan.php?aksi=update")
            End If
        End If
    End Sub

    Private Sub Tarif_Pelayanan_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If ThisFor = "add" Then
            ClearTeksBox(Me)
        End If
    End Sub

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        Tarif_Jenis_Select_List.ShowDialog()

    End Sub

    ''' <summary>
    ''' Recomputed when either fee changes; Val reads leading digits, so "1000" and "2500" give
    ''' 3500, and text without a number counts as 0.
    ''' </summary>
    Private Sub TPERALATAN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TPERALATAN.TextChanged, TSARANA.TextChanged
        'sarana di tambah alat 
        THARGA.Text = Val(TSARANA.Text) + Val(TPERALATAN.Text)

    End Sub
End Class
