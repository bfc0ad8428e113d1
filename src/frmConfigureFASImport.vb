''' <summary>
''' Configure Import: which of the catalogue's fields the import reads, and in which order. Every
''' change goes through ImportColumnManager's field calls on the current layout; Save keeps the
''' layout (for the import or the update mode) and sets DataChanged; Cancel goes back to the
''' saved layout.
''' </summary>
Public Class frmConfigureFASImport

    ''' <summary>
    ''' The mode sets VersionCode, the window title and the layout that Save writes.
    ''' </summary>
    Public Property FormMode As frmFASImport.ImportMode
    ''' <summary>
    ''' Reset to False each time the form is shown and set True only by Save, so the caller can read
    ''' it after the close to tell whether the layout changed.
    ''' </summary>
    Public Property DataChanged As Boolean

    ''' <summary>
    ''' Parallel to lstImported: item i of the list box is field _importedIds(i), and FillLists
    ''' rebuilds both together to keep that match.
    ''' </summary>
    Private _importedIds As New List(Of String)
    Private _unusedIds As New List(Of String)

    Private ReadOnly Property Info As ImportColumnManager.ImportColumnFieldsInfo
        Get
            ' A shared global layout, so every include, exclude or move here edits the object that
            ' other code reads.
            Return ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo
        End Get
    End Property

    ''' <summary>The catalogue version of the mode: 001 import, 002 update, 003 delete.</summary>
    Private ReadOnly Property VersionCode As String
        Get
            ' The enum value plus one, padded to three digits, so mode 0 gives "001" and mode 2
            ' gives "003".
            Return (CInt(FormMode) + 1).ToString("000")
        End Get
    End Property

    Private Sub frmConfigureFASImport_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form hides, and returning then keeps the reset for
        ' the moment the form is shown.
        If Not Visible Then Return
        DataChanged = False
        Text = "Configure Import - version " & VersionCode
        FillLists(Nothing)
    End Sub

    ''' <summary>Lists the imported fields in their order and the unused ones; selects selectId again.</summary>
    Private Sub FillLists(ByVal selectId As String)
        lstImported.Items.Clear()
        lstUnused.Items.Clear()
        _importedIds.Clear()
        _unusedIds.Clear()
        For Each f As ImportColumnManager.ImportColumnFieldDef In Info.EnabledFieldDefs
            ' Only additional fields are listed; other enabled fields stay in the layout but
            ' cannot be moved or excluded here.
            If Not f.IsAdditionalField Then Continue For
            _importedIds.Add(f.FieldID)
            ' PadRight(7) lines up the names, so short name "ID" becomes "ID" plus five spaces
            ' before the full name; " *" marks a required field.
            lstImported.Items.Add(f.FieldNameShort.PadRight(7) & f.FieldName & If(f.isRequired, " *", ""))
        Next
        ' If the layout has no unused list, an empty array stands in, so the loop simply does
        ' nothing.
        For Each f As ImportColumnManager.ImportColumnFieldDef In If(Info.UnusedAdditionalFieldDefs, {})
            _unusedIds.Add(f.FieldID)
            lstUnused.Items.Add(f.FieldNameShort.PadRight(7) & f.FieldName)
        Next
        ' IndexOf gives -1 for Nothing or for an id that is now in the other list, and -1 clears
        ' the selection. After an include, the field is selected in the imported list only.
        lstImported.SelectedIndex = _importedIds.IndexOf(selectId)
        lstUnused.SelectedIndex = _unusedIds.IndexOf(selectId)
    End Sub

    Private ReadOnly Property SelectedImportedId As String
        Get
            Return If(lstImported.SelectedIndex < 0, Nothing, _importedIds(lstImported.SelectedIndex))
        End Get
    End Property

    Private Sub btnInclude_Click(sender As Object, e As EventArgs) Handles btnInclude.Click
        If lstUnused.SelectedIndex < 0 Then Return
        Dim id As String = _unusedIds(lstUnused.SelectedIndex)
        Info.EnableDisableField(id, True)
        FillLists(id)
    End Sub

    Private Sub btnExclude_Click(sender As Object, e As EventArgs) Handles btnExclude.Click
        Dim id As String = SelectedImportedId
        If id Is Nothing Then Return
        ' Only a field marked "Exclude" may be removed; every other value is treated as required.
        If Info.AdditionalFieldDefsDic(id).IncludeExclude <> "Exclude" Then
            MsgBox("This field is required and cannot be excluded.", MsgBoxStyle.Information, Text)
            Return
        End If
        Info.EnableDisableField(id, False)
        FillLists(id)
    End Sub

    Private Sub btnMove_Click(sender As Object, e As EventArgs) Handles btnTop.Click, btnUp.Click, btnDown.Click, btnBottom.Click
        Dim id As String = SelectedImportedId
        If id Is Nothing Then Return
        ' btnTop is never compared, so it keeps this default.
        Dim direction As ImportColumnManager.ReorderDirection = ImportColumnManager.ReorderDirection.MoveTopOrFirst
        If sender Is btnUp Then direction = ImportColumnManager.ReorderDirection.MoveUpOrPrevious
        If sender Is btnDown Then direction = ImportColumnManager.ReorderDirection.MoveDownOrNext
        If sender Is btnBottom Then direction = ImportColumnManager.ReorderDirection.MoveBottomOrLast
        Info.ReorderItem(id, direction)
        FillLists(id)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The wait form is shown and DoEvents lets it paint before the save runs.
        frmWait.Show()
        Application.DoEvents()
        ImportColumnManager.ImportColumnFieldsInfo.SaveImportColumnFieldsInfo(FormMode)
        Info.ClearDirtyFlag()
        ' Set before Close so that FormClosing keeps the saved layout.
        DataChanged = True
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>Closing without Save drops the changes: the layout is read again as saved.</summary>
    Private Sub frmConfigureFASImport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Also runs after Cancel and the window's close box. The layout is reloaded only when it
        ' changed, and setting the version number with the same code reloads it.
        If Not DataChanged AndAlso Info.IsDirty Then Info.VersionNumber = VersionCode
    End Sub

End Class
