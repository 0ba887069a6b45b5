''' <summary>
''' Fetches search results from a server, binds them to DataGridView controls and formats the grid.
''' ThisLoadGrid posts the search text, turns the JSON reply into a list of T and binds it through a
''' BindingSource. It then calls CreateHeader to set captions, widths and row numbers, and
''' ThisHiddenColumn for each index passed in. ThisNumberGrid is shared module state that
''' CreateHeader adds to each row number. ClearTeksBox blanks text boxes that sit directly on the
''' form, not those nested inside containers.
''' </summary>
Module Dorrezo_Module_Grid
    Public ThisNumberGrid As Double
    Public ThisNumberPage As Double
    Public Sub ClearTeksBox(ByVal ThisForm As Form)
        For Each ThisControl As Control In ThisForm.Controls
            If TypeOf ThisControl Is TextBox Then
                ThisControl.Text = ""
            End If
        Next
    End Sub
    Public Sub ThisHiddenColumn(ByVal ThisGrid As DataGridView, ByVal NumberOfColumn As Integer)
        ThisGrid.Columns(NumberOfColumn).Visible = False
    End Sub
    Public Sub CreateHeader(ByVal ThisGrid As DataGridView, ByVal ThisCount As Integer, ByVal NameOfColumns As String, SizeOfColumns As String)
        ThisGrid.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        ThisGrid.ColumnHeadersDefaultCellStyle.BackColor = Color.DeepSkyBlue
        ThisGrid.AutoGenerateColumns = True
        Dim ThisArrNameOfColumns() As String = Split(NameOfColumns, ",")
        Dim ThisArrSizeOfColumns() As String = Split(SizeOfColumns, ",")
        ' The loops run from 0 to ThisCount inclusive, so both lists need ThisCount+1 entries and
        ' the grid needs that many columns. For example, ThisCount 2 needs three entries such as
        ' "Id,Kode,Nama".
        For C As Integer = 0 To ThisCount
            ThisGrid.Columns(C).HeaderText = ThisArrNameOfColumns(C)
        Next
        For R As Integer = 0 To ThisCount
            ThisGrid.Columns(R).Width = CInt(ThisArrSizeOfColumns(R))
        Next
        ' Column 0 is always hidden, whatever HiddenColumns holds.
        ThisGrid.Columns(0).Visible = False
        ' Mono sizes a row without its cells' padding and then draws no text in it.
        For Each ThisRow As DataGridViewRow In ThisGrid.Rows
            ThisRow.MinimumHeight = ThisGrid.RowTemplate.Height + ThisGrid.DefaultCellStyle.Padding.Vertical
        Next
        If Not ThisGrid Is Nothing Then
            ' Count - 2 skips the last row, which is the new-row placeholder when the grid allows
            ' adding rows.
            For r As Integer = 0 To ThisGrid.Rows.Count - 2 'Row
                ' The number text is used as the format string and has no placeholders, so it
                ' comes out unchanged. For example, r 0 with ThisNumberGrid 10 gives "10".
                ThisGrid.Rows(r).HeaderCell.Value = String.Format((r + ThisNumberGrid).ToString, "0")
            Next
        End If
    End Sub
    ''' <summary>
    ''' Posts the search box's text as "name" to a list action, binds the JSON rows to the grid,
    ''' names the columns 0 to ThisCount and hides the id columns given.
    ''' </summary>
    Public Sub ThisLoadGrid(Of T)(ByVal ThisPage As String, ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form, ByVal ThisCount As Integer, ByVal NameOfColumns As String, ByVal SizeOfColumns As String, ByVal ParamArray HiddenColumns() As Integer)
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' The shared collection is cleared so keys from an earlier post are not sent again.
            CreateItemData.Clear()
            CreateItemData.Add("name", ThisSerach.Text.Trim())
            Dim ThisReply As Byte() = ThisAksesRole.UploadValues(New Uri("http://" & ThisServer & "/AppPuskesmasli/" & ThisPage), "POST", CreateItemData)
            Dim ThisBinding As New BindingSource
            ThisBinding.DataSource = JSS.Deserialize(Of List(Of T))(System.Text.Encoding.UTF8.GetString(ThisReply))
            ThisGrid.DataSource = ThisBinding
            ' This must come after binding, because the column indexes come from the columns
            ' generated for T's properties.
            CreateHeader(ThisGrid, ThisCount, NameOfColumns, SizeOfColumns)
            For Each C As Integer In HiddenColumns
                ThisHiddenColumn(ThisGrid, C)
            Next
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, ThisApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Module
