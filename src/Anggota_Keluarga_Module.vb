Imports System.Data.Odbc
Imports System.Management
Imports System.Text
Imports System.Security.Cryptography
Module Anggota_Keluarga_Module
    Public Sub ThisLoadAnggotaKeluarga(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ' The request goes over plain HTTP to the server held in Dorrezo_Login.ThisServer, with
        ' the view action in the query string.
        Dim uri As Uri = New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/anggotakeluarga.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' CreateItemData is shared, so it is cleared first to drop fields left over from an
            ' earlier request.
            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            ' ThisSerach is typed Object, so Text is late-bound; passing anything without a Text
            ' property throws and lands in the Catch.
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ThisResultJson As Byte() = ThisAksesRole.UploadValues(uri, "POST", CreateItemData)
            Dim ThisReadJson As String = System.Text.Encoding.UTF8.GetString(ThisResultJson)
            ' The reply bytes are decoded as UTF-8, then parsed as a JSON array of
            ' ThisAnggotaKeluargaField records.
            Dim ThisResultPencarian As List(Of ThisAnggotaKeluargaField) = JSS.Deserialize(Of List(Of ThisAnggotaKeluargaField))(ThisReadJson)
            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ThisResultPencarian
            ThisGrid.DataSource = ThisBind
            CreateHeader(ThisGrid, 15, "id,Nomor Kartu Keluarga,Nomor Indek,NIK,Nama Lengkap,Jenis Kelamin,Tempat Lahir,Tanggal Lahir,Agama,Pendidikan,Pekerjaan,Status Perkawinan,Status Keluarga,Kewarganegaraan, Nama Ibu, Nama Ayah", "10,150,150,150,150,150,150,150,150,150,150,150,150,150,150,150")
            ThisHiddenColumn(ThisGrid, 16)
            ThisHiddenColumn(ThisGrid, 17)
            ThisHiddenColumn(ThisGrid, 18)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here because the reset at the end of the Try is skipped on any
            ' error.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Module
