''' <summary>
''' The temporary list of local files: the user chooses their repository and sub repository, fills
''' author, subject and keywords, and loads the files into the repository as version 1.
''' </summary>
Public Class FrmTemporaryList

    Private ReadOnly _data As DsTempList

    Public Sub New(ByVal data As DsTempList)
        InitializeComponent()
        _data = data
        dgTempList.DataSource = data.TempList
        cboRepository.DisplayMember = "DOC_CAT_TYPE"
        cboRepository.ValueMember = "DOC_CAT_ID"
        cboRepository.DataSource = data.TBL_DOC_CAT
    End Sub

    ''' <summary>Offers the sub repositories of the chosen repository.</summary>
    Private Sub cboRepository_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRepository.SelectedIndexChanged
        If cboRepository.SelectedValue Is Nothing OrElse Not TypeOf cboRepository.SelectedValue Is Integer Then Return
        cboSubRepository.DisplayMember = "DOC_SUB_CAT_TYPE"
        cboSubRepository.ValueMember = "DOC_SUB_CAT_ID"
        cboSubRepository.DataSource = New DataView(_data.TBL_DOC_SUB_CAT, "DOC_CAT_ID = " & CInt(cboRepository.SelectedValue), "DOC_SUB_CAT_TYPE", DataViewRowState.CurrentRows)
    End Sub

    ''' <summary>Adds each listed file to the repository with its bytes, as version 1, and empties the list.</summary>
    Friend Sub LoadFiles(ByVal categoryId As Integer, ByVal subCategoryId As Integer)
        Dim adapter As New DsTempListTableAdapters.TBL_DOCTableAdapter
        For Each row As DsTempList.TempListRow In _data.TempList
            adapter.Insert(categoryId, subCategoryId, IO.File.ReadAllBytes(row.DOC_PATH), row.DOC_TYPE, row.DOC_DATE, 1, row.DOC_NAME, row.DOC_EXT,
                           If(row.IsDOC_AUTHORNull(), "", row.DOC_AUTHOR), If(row.IsDOC_SUBJECTNull(), "", row.DOC_SUBJECT), If(row.IsDOC_KEYWORDSNull(), "", row.DOC_KEYWORDS), Nothing, False, Nothing)
        Next
        _data.TempList.Clear()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If _data.TempList.Count = 0 OrElse cboSubRepository.SelectedValue Is Nothing Then
            MessageBox.Show("Add files to the list and choose their repository and sub repository.", "Virtual Desk", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        dgTempList.EndEdit()
        LoadFiles(CInt(cboRepository.SelectedValue), CInt(cboSubRepository.SelectedValue))
        DialogResult = DialogResult.OK
    End Sub
End Class
