' Looks up employees on the server's pegawai endpoint, filtering by the search control's text, and
' shows the JSON reply in a grid. It relies on ThisServer, CreateItemData, ThisAksesRole and JSS
' from the imported modules.
Imports GALVETEC.Dorrezo_Login
Imports GALVETEC.Dorrezo_Module_CRUD
Imports GALVETEC.Dorrezo_Module_Grid
Imports System
Imports System.Windows.Forms

Module Dokter_Module
    Public Sub ThisLoadPegawai(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim url As Uri = New Uri("http://" & ThisServer & "/AppPuskesmasli/pegawai.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' CreateItemData lives outside this method, so clearing it drops fields left over from
            ' earlier requests before "name" is sent.
            CreateItemData.Clear()
            ' ThisSerach is late-bound, so a control without Text fails here and the Catch shows
            ' the error.
            CreateItemData.Add("name", ThisSerach.Text.Trim())
            Dim ThisReply As Byte() = ThisAksesRole.UploadValues(url, "POST", CreateItemData)
            Dim JSON As String = System.Text.Encoding.UTF8.GetString(ThisReply)
            Dim ThisDeserialisasi As List(Of ThisDokterField) = JSS.Deserialize(Of List(Of ThisDokterField))(JSON)
            Dim ThisBinding As BindingSource = New BindingSource
            ThisBinding.DataSource = ThisDeserialisasi
            ThisGrid.DataSource = ThisBinding
            ' Header names and widths pair by position, eleven each.
            CreateHeader(ThisGrid, 10, "id,NIP Pegawai,Nama Pegawai,Jabatan,Jenis Kelamin, Tempat Lahir,Tanggal Lahir,Telepon,Email, Alamat,Jabatan Id", "10,100,200,200,200,200,200,200,200,300,10")
            ThisHiddenColumn(ThisGrid, 10)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here as well, because a thrown exception skips the reset in the
            ' Try block.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Module
