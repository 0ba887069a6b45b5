Imports System.Text
Module Kartu_Keluarga_Module
    ''' <summary>
    ''' Posts the current page number and trimmed search text to the family-card view action, binds
    ''' the returned JSON list to the grid, then sets its column headers and widths.
    ''' </summary>
    Public Sub ThisLoadKartuKeluarga(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim Uri As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/kartukeluarga.php?aksi=view")
        Dim ThisRespon As String

        Frm.Cursor = Cursors.WaitCursor
        Try
            ' CreateItemData is shared module-level state, so it is cleared before each request to
            ' post only this call's page and name.
            CreateItemData.Clear()

            CreateItemData.Add("page", ThisNumberPage)
            ' ThisSerach is typed Object, so Text is resolved at run time; an object without a
            ' Text member raises an exception that the Catch below reports.
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            Dim Response As Byte() = ThisAksesRole.UploadValues(Uri, "POST", CreateItemData)
            ThisRespon = Encoding.UTF8.GetString(Response)
            
            ' The response must be a JSON array of family-card records; malformed or error text
            ' throws here and is shown in a message box instead of being bound.
            Dim ThisList As List(Of ThisKartuKeluargaField) = JSS.Deserialize(Of List(Of ThisKartuKeluargaField))(ThisRespon)
            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ThisList
            ThisGrid.DataSource = ThisBind

            ' Fifteen header names and widths are listed, one per column in order; the four
            ' trailing id columns, indexes 11 to 14, are hidden next.
            CreateHeader(ThisGrid, 14, "id,Nomor Kartu Keluarga,Nomor indek,Nama Kepala Keluarga,Kode Pos, Desa,Rt,Rw,Kecamatan,Kabupaten,Propinsi,id,id,id,id", "10,150,200,200,200,200,200,200,200,200,200,10,10,10,10")
            ThisHiddenColumn(ThisGrid, 11)
            ThisHiddenColumn(ThisGrid, 12)
            ThisHiddenColumn(ThisGrid, 13)
            ThisHiddenColumn(ThisGrid, 14)
            ' The cursor is reset in both the success and the Catch branch because there is no
            ' Finally block.
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub 

    ''' <summary>
    ''' Follows the same request, bind and format sequence as ThisLoadKartuKeluarga, but against the
    ''' viewanggota action and the family-member record type.
    ''' </summary>
    Public Sub ThisLoadAnggotaKartuKeluarga(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim Uri As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/kartukeluarga.php?aksi=viewanggota")
        Dim ThisRespon As String

        Frm.Cursor = Cursors.WaitCursor
        Try

            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            Dim Response As Byte() = ThisAksesRole.UploadValues(Uri, "POST", CreateItemData)
            ThisRespon = Encoding.UTF8.GetString(Response)
            
            Dim ThisList As List(Of ThisAnggotaKeluargaField) = JSS.Deserialize(Of List(Of ThisAnggotaKeluargaField))(ThisRespon)
            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ThisList
            ThisGrid.DataSource = ThisBind

            ' Sixteen names and widths are listed here, and columns 16 to 18 are hidden
            ' afterwards.
            CreateHeader(ThisGrid, 15, "id,Nomor Kartu Keluarga,Nomor Indek,NIK,Nama Lengkap,Jenis Kelamin,Tempat Lahir,Tanggal Lahir,Agama,Pendidikan,Pekerjaan,Status Perkawinan,Status Keluarga,Kewarganegaraan, Nama Ibu, Nama Ayah", "10,150,150,150,150,150,150,150,150,150,150,150,150,150,150,150")
            ThisHiddenColumn(ThisGrid, 16)
            ThisHiddenColumn(ThisGrid, 17)
            ThisHiddenColumn(ThisGrid, 18)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub 
End Module
