' Lets a user load fixed-width asset records into a grid, have a server check them, and then send
' them to be added, updated or deleted, depending on which of three modes is selected. The column
' layout comes from the shared ImportColumnManager field definitions: LoadMetadata builds the grid
' columns, BulkImportFormat001 maps a file onto them, and BuildRecordForServer turns a grid row
' back into a fixed-width record. VerifyFormat001 and SaveFormat001 send rows in batches of four
' through CallServerForRecords. That call blocks in a DoEvents loop until
' ProcessCallServerForRecords or HandleTimeout clears the shared _IsProcessing flag. Replies are
' collected in ErrorMessages and written into column 0 of each row, and the verified and saved
' flags then decide which toolbar and menu items EnableDisableMenu turns on.
Imports System.Text
Imports TELTANORSystem
Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORConstants
Imports System.IO
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORDataType
Imports TELTANORSystem.CustomDrawing

''' <summary>
''' Form state lives in instance fields, except the busy flag and the socket, which are Shared and
''' so common to every open instance of this form.
''' </summary>
Public Class frmFASImport

    ''' <summary>
    ''' Selects the server action and the help text: Format001Mode adds rows (action A),
    ''' Format002Mode updates them (action U) and Format003Mode deletes them (action D); the mode
    ''' buttons also set the global version number to "001", "002" or "003" to match.
    ''' </summary>
    Public Enum ImportMode As Integer
        Format001Mode = 0
        Format002Mode = 1
        Format003Mode = 2
    End Enum
    ''' <summary>
    ''' Print-preview helper that shows the help text built in tsmHelpFixedAsset_Click.
    ''' </summary>
    Private WithEvents inpMain As New TELTANORInstaPrint
    Public Property MyLinkNode As LinkNode

    Private _FormMode As ImportMode

    ''' <summary>
    ''' Setting the mode reformats the grid and refreshes the caption; errors from either are
    ''' swallowed, so a mode change never throws. The value is stored before they run, so code
    ''' reading _FormMode directly already sees the new mode.
    ''' </summary>
    Private Property FormMode As ImportMode
        Get
            Return _FormMode
        End Get
        Set(value As ImportMode)
            _FormMode = value
            Try
                UpdateFormCaption()
                FormatMainGrid()

            Catch ex As Exception

            End Try

        End Set
    End Property

    Private _firstTime As Boolean = True


    ''' <summary>
    ''' Set once a verification run is accepted and cleared by a new import, a clear or a save; it
    ''' enables Save and makes closing ask about unsaved work.
    ''' </summary>
    Private _booDataVerified As Boolean = False
    ''' <summary>
    ''' Set after a save; it keeps Verify disabled until the grid is cleared or reimported.
    ''' </summary>
    Private _booDataSaved As Boolean = False

    ''' <summary>
    ''' Fallback folder for the help printout, filled in on load from the user's data path when
    ''' still empty.
    ''' </summary>
    Private _FilePathTemp As String
    ''' <summary>
    ''' Busy flag for the wait loops in InitialCall002 and CallServerForRecords; the reply and
    ''' timeout handlers clear it. Being Shared, it is common to all instances of this form.
    ''' </summary>
    Private Shared _IsProcessing As Boolean

    ''' <summary>
    ''' Socket proxy taken from EntryPoint for each server call; Shared like the busy flag.
    ''' </summary>
    Private Shared _MySocket As TELTANORNetBase.TELTANORSocketProxy

    Private _CurrGLDSYSDistrict As GLDSYS.DISTRICT

    Private Structure UpdateLines
        Dim GridRow As Integer
        Dim LineData As String
        Dim ErrorMessage As String
    End Structure

    Private Structure UpdateSet
        Dim LinesToUpdate() As UpdateLines
        Dim District As String
        Dim Year As String
        Dim MonthID As String
        Dim ReportTitle As String
    End Structure

    Private Structure ValidationData
        Dim SSN As String
        Dim ValidData As Boolean
        Dim ErrorMessage As String
    End Structure

    Private _UpdateError As String = ""
    Private _UpdateOK As Boolean = True
    Private _ErrorMessage As String = ""
    Private _FileNumber As Integer = 0
    Private _UpdateRecords() As UpdateSet = Nothing

    ''' <summary>
    ''' _BooServerError is cleared before each verify or save run and set by any error text or
    ''' failing reply status; _BooServerVerify chooses how ProcessCallServerForRecords labels clean
    ''' records.
    ''' </summary>
    Private _BooServerError As Boolean = False
    Private _BooServerVerify As Boolean = False

    ''' <summary>
    ''' Holds the trimmed final reply of a save when that reply starts with " #J".
    ''' </summary>
    Private _JobNumber As String = ""
    Private _ValidatedRecords() As ValidationData

    Private _importcolumnmanager As New ImportColumnManager


    ''' <summary>
    ''' Server replies for the current run. Each run resets it with ReDim to a single empty slot at
    ''' index 0, so real entries start at index 1 and GetUpperBound(0) equals the number of replies
    ''' collected.
    ''' </summary>
    Private ErrorMessages() As ImportColumnManager.ImportColumnErrorMessage

    ''' <summary>
    ''' Startup order matters: setting FormMode formats the grid before LoadMetadata replaces the
    ''' columns from the field definitions, and EnableDisableMenu runs after the grid is built, so
    ''' Verify and Save start out matching the empty grid.
    ''' </summary>
    Private Sub frmFASImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FormMode = ImportMode.Format001Mode

        tsbImportAssets.Checked = True
        tsmImportAssets.Checked = True

        GetMasterFiles()

        UpdateFormCaption()
        ' The global version number is kept in step with the mode, as each mode button does before
        ' calling LoadMetadata.
        ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionNumber = "001"
        LoadMetadata()

        ChangeDatePickerStyle(Me, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard)

        SetupMenuIcons()
        SetupToolbar()
        ssStatus.BringToFront()

        ' Grid output is written under the user's temp folder.
        grdMain.FileSaveLocation = TELTANORNetBase.TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"

        EnableDisableMenu()
        ' The help fallback path is set only when nothing has set it yet.
        If _FilePathTemp = Nothing Then
            _FilePathTemp = TELTANORNetBase.TELTANORGlobal.TELTANORPathDataQCCUser & "\temp\"
        End If

    End Sub
    Private Function GetMasterFiles() As String

        Return ""
    End Function

    Private Sub frmFASImport_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        UpdateFormCaption()
    End Sub

    Private Sub frmFASImport_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Force a call to activate so that the figures are updated.
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Clearing also resets the file counter and both flags, so Verify and Save turn off until new
    ''' data is imported.
    ''' </summary>
    Private Sub tsmClearGrid_Click(sender As Object, e As EventArgs) Handles tsbClearGrid.Click, tsmClearGrid.Click
        ' Every toolbar handler checks for the wait cursor first: the server calls pump messages
        ' with Application.DoEvents while they wait, so a second click could otherwise start
        ' another action in the middle of one.
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                Me.grdMain.ClearGrid()
                _FileNumber = 0
                _booDataVerified = False
                _booDataSaved = False
                EnableDisableMenu()
            Catch ex As Exception
                ' No exception handling

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Save errors are swallowed here; SaveData has already re-enabled the form in its Finally
    ''' block.
    ''' </summary>
    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsmSave.Click, tsbSave.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                Me.SaveData()
            Catch ex As Exception
                ' No exception handling

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Closes only when SaveData reports no server error; otherwise the form stays open with the
    ''' reply texts in the status column.
    ''' </summary>
    Private Sub tsmSaveClose_Click(sender As Object, e As EventArgs) Handles tsmSaveClose.Click, tsbSaveClose.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor AndAlso Me.SaveData() Then Me.Close()
    End Sub

    ''' <summary>
    ''' Asks about saving only while a verified, unsaved run exists. Cancel keeps the form open, Yes
    ''' closes only after a save without server errors, and No closes without saving.
    ''' </summary>
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsmClose.Click, tsbClose.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                Dim dr As DialogResult
                If _booDataVerified Then

                    dr = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question,
                                                    MessageBoxDefaultButton.Button1, "OK", "Yes", "No", "Cancel", "Abort", "Retry", "Ignore", 0, Nothing, System.Drawing.ContentAlignment.TopLeft)
                    If dr = Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                    If dr = Windows.Forms.DialogResult.Yes Then
                        If Me.SaveData Then

                        Else
                            Exit Sub

                        End If
                    End If
                End If
                Me.Close()
            Catch ex As Exception
                ' No exception handling.

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub

    Private Sub tsbPrintForm_Click(sender As Object, e As EventArgs) Handles tsmPrint.Click, tsbPrintForm.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)
            Catch ex As Exception
                ' No exception handling.

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub

    Private Sub tsbGridOutput_Click(sender As Object, e As EventArgs) Handles tsmGridOutput.Click, tsbGridOutput.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                grdMain.OutputGrid()

            Catch ex As Exception
                ' No exception handling.

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub

    Private Sub tsbBulkImport_Click(sender As Object, e As EventArgs) Handles tsmImportData.Click, tsbBulkImport.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                BulkImport()

            Catch ex As Exception
                ' No exception handling.

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub

    ''' <summary>
    ''' The status label is cleared afterwards; VerifyFormat001 reports its totals in tsslMessage
    ''' and in a message box.
    ''' </summary>
    Private Sub tsbVerify_Click(sender As Object, e As EventArgs) Handles tsmVerify.Click, tsbVerify.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Try
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                Me.VerifyData()
                Me.DisplayStatus(Nothing)
            Catch ex As Exception
                ' No exception handling.

            Finally
                Me.Cursor = Windows.Forms.Cursors.Default
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Sends the grid to the server and returns True when no reply reported an error. The form is
    ''' disabled during the call, so no control can act while the wait loop pumps messages. Every
    ''' mode goes through SaveFormat001, which picks the action letter from FormMode itself.
    ''' </summary>
    Private Function SaveData() As Boolean

        Dim booSuccessfulSave As Boolean = False

        Me.Enabled = False
        Me.DisplayStatus("Saving data...")

        Try
            Select Case _FormMode
                Case ImportMode.Format001Mode
                    Me.SaveFormat001()
                Case ImportMode.Format002Mode
                    Me.SaveFormat001()
                Case ImportMode.Format003Mode
                    Me.SaveFormat001()
            End Select
            ' Success is read from the shared error flag, not from SaveFormat001's return value.
            booSuccessfulSave = Not _BooServerError

            ' After a completed save the run counts as used: Save turns off and Verify stays off
            ' until the grid is cleared or reimported. If SaveFormat001 throws, these flags keep
            ' their old values and the exception reaches the caller after the Finally block.
            _booDataVerified = False
            _booDataSaved = True
        Finally
            Me.Enabled = True
            Me.DisplayStatus("")
        End Try

        EnableDisableMenu()

        Return booSuccessfulSave

    End Function

    ''' <summary>
    ''' Produces one flag per field of version 001, the layout of the records in every mode, in
    ''' membership order: "Y" when the field is enabled or required, otherwise "N". For three
    ''' fields that are enabled, unused and required it gives "YNY". It is empty when there are no
    ''' additional field definitions.
    ''' </summary>
    Private Function GetFieldParms() As String
        ' For each field ID in the "001" membership list, the inner loop takes the first
        ' definition with that ID and exits, so one ID yields at most one flag and an ID with no
        ' definition yields none. The flags therefore follow the same field order
        ' BuildRecordForServer uses for "001" records.
        Dim strParms As New StringBuilder()
        Dim strVersion As String = "001"

        If ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then


            With ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo

                For i As Integer = 0 To UBound(.VersionMembership)
                    If .VersionMembership(i).VersionNumber = strVersion Then
                        For j As Integer = 0 To UBound(.VersionMembership(i).FieldID)
                            For Each ifd As ImportColumnManager.ImportColumnFieldDef In ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                                If ifd.FieldID = .VersionMembership(i).FieldID(j) Then
                                    If ifd.IsEnabled Then
                                        strParms.Append("Y")
                                    ElseIf ifd.isRequired Then
                                        strParms.Append("Y")
                                    Else
                                        strParms.Append("N")
                                    End If
                                    Exit For
                                End If
                            Next
                        Next
                    End If

                Next i
            End With
        End If
        Return strParms.ToString()
    End Function

    ''' <summary>
    ''' Sends command 09, option 01, with the field flags from GetFieldParms and waits until
    ''' ProcessCallInitialize002 or HandleTimeout clears the busy flag. It runs before every
    ''' verification and before an update save. It always returns True; a failing reply shows up
    ''' only as the message box the handler displays.
    ''' </summary>
    Private Function InitialCall002() As Boolean

        Const strTaskGroup As String = "FAFADI"
        Const strTask As String = "GENERAL"

        ' Caching is turned off and earlier records are dropped, so the handler sees only this
        ' call's replies.
        EntryPoint._SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        EntryPoint._SCB.ResetRecords()
        Dim ParmList As String = Me.GetFieldParms()

        ' Handlers are attached before the command is sent, so no reply can arrive unobserved, and
        ' removed afterwards, so later calls on the shared callback object do not reach them.
        AddHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCallInitialize002
        AddHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout

        _MySocket = EntryPoint._MySocketProxy

        _MySocket.TaskInfo = New ServerTaskInfo("QFAS", strTaskGroup, strTask)
        _MySocket.CommandInfo = New ServerCommandInfo(_MySocket.TaskInfo, "09", "01", "00", "N", ParmList)

        ' Set before SendCommand; the loop below spins and pumps window messages until a final
        ' status (03, 04 or any other) or a timeout clears it.
        _IsProcessing = True
        With _MySocket
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        While _IsProcessing
            Application.DoEvents()
        End While

        ' Removal is wrapped because HandleTimeout may already have detached these handlers.
        Try
            RemoveHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCallInitialize002
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Sends the rows to be saved in batches of up to four and writes each row's outcome into
    ''' column 0. In add mode only rows whose status reads exactly "Verified" are sent; in update
    ''' and delete modes every row is sent. Replies are then matched to the sent rows in order. It
    ''' returns the server error flag, not a success flag.
    ''' </summary>
    Private Function SaveFormat001() As Boolean
        Dim i As Integer
        Dim strRecord As String
        Dim intNumRecs As Integer
        Dim intBegPtr As Integer
        Dim intEndPtr As Integer
        Dim lngFileRecs As Integer
        Dim intRecs As Integer
        Dim intIndex As Integer
        Dim strFormat As String = ""
        Dim strAction As String = ""
        Dim isFirstBatch As Boolean
        Dim intMod As Integer

        SaveFormat001 = False

        ' An empty grid sends nothing.
        If grdMain.RowCount <= 0 Then Exit Function

        Dim booAddFile As Boolean = False

        ' All three modes send "001" records in batches of four and differ only in the action
        ' letter; update mode first sends the field flags through InitialCall002.
        Select Case FormMode

            Case ImportMode.Format001Mode
                intMod = 4
                strFormat = "001"
                strAction = "A"
            Case ImportMode.Format002Mode
                intMod = 4
                strFormat = "001"
                'Initialize the Add Call.
                Me.InitialCall002()
                booAddFile = True
                strAction = "U"
            Case ImportMode.Format003Mode
                intMod = 4
                strFormat = "001"
                booAddFile = True
                strAction = "D"
        End Select
        ' Resetting after InitialCall002 means the replies collected below belong only to the
        ' record batches.
        ReDim ErrorMessages(0)
        _BooServerError = False

        'Calculate number of lines with Verified code.
        lngFileRecs = 0
        ' Counts the rows that will be sent: in add mode the rows marked "Verified", in the other
        ' modes all rows.
        For i = 0 To grdMain.RowCount - 1
            'Only get lines marked to add or lines with verified data code
            If booAddFile OrElse grdMain(0, i).Value.ToString.Trim = "Verified" Then
                lngFileRecs = lngFileRecs + 1
            End If
        Next

        intNumRecs = CInt(Math.Floor(lngFileRecs / intMod))

        If grdMain.RowCount Mod intMod > 0 Then
            intNumRecs = intNumRecs + 1

        End If

        ' Each outer pass scans forward from intBegPtr, collecting up to four eligible rows and
        ' skipping the rest, then sends them as one batch. With ten rows in add mode where rows 3
        ' and 7 are not Verified, the passes send rows 0, 1, 2, 4 and then 5, 6, 8, 9.
        isFirstBatch = True
        intRecs = 0
        intBegPtr = 0
        While intBegPtr < grdMain.RowCount

            Dim batchRecords As New StringBuilder

            While intRecs < 4 AndAlso intBegPtr < grdMain.RowCount

                If booAddFile OrElse grdMain(0, intBegPtr).Value.ToString.Trim = "Verified" Then
                    batchRecords.Append(BuildRecordForServer(intBegPtr, strFormat))
                    intRecs = intRecs + 1

                End If

                intBegPtr += 1

            End While

            ' Batch header: the district number zero-padded to three digits, the full user year,
            ' the format, the record count as two digits, N on the first batch and Y on later
            ' ones, the action letter and twenty spaces, followed by the fixed-width records.
            ' District 7 starts "007", and a full batch has the count "04".
            Dim SendString As New StringBuilder

            SendString.Append(TELTANORClass.UserDiNo.PadLeft(3, "0"c))              ' Dino
            SendString.Append(getFullYear(TELTANORClass.UserYear))
            SendString.Append(strFormat)
            SendString.Append(intRecs.ToString.PadLeft(2, "0"c))
            If isFirstBatch Then
                SendString.Append("N")
                isFirstBatch = False
            Else
                SendString.Append("Y")
            End If
            SendString.Append(strAction)
            SendString.Append(Space(20))
            SendString.Append(batchRecords.ToString)
            ' In save mode the reply handler labels clean records Added, Updated or Deleted and
            ' keeps the returned asset number.
            _BooServerVerify = False
            CallServerForRecords(SendString.ToString)
            intRecs = 0
        End While

        ' Replies start at index 1, after the empty slot. Rows are walked in the order they were
        ' sent, and each sent row takes the run of consecutive replies that share the first
        ' reply's transaction number, joined with ", " in column 0. The walk stops once every
        ' reply has been used.
        Dim intAdjust As Integer = 1

        For i = 0 To grdMain.RowCount - 1
            If intAdjust = ErrorMessages.Length Then
                Exit For
            End If
            If booAddFile OrElse grdMain(0, i).Value.ToString.Trim = "Verified" Then
                ' The status cell is cleared first, so the row's old "Verified" text is replaced
                ' by this save's result.
                grdMain(0, i).Value = ""

                Dim tnumber As String = ErrorMessages(intAdjust).TransactionNumber
                ' Only in add mode, and only when the reply carried an asset number, is that
                ' number written into grid column 2.
                If ErrorMessages(intAdjust).AssetNumber IsNot Nothing AndAlso ErrorMessages(intAdjust).AssetNumber <> "" AndAlso Not booAddFile AndAlso _FormMode = ImportMode.Format001Mode Then
                    grdMain.SetCellValue(2, i, Trim(ErrorMessages(intAdjust).AssetNumber))
                End If

                While intAdjust < ErrorMessages.Length AndAlso tnumber = ErrorMessages(intAdjust).TransactionNumber

                    If grdMain(0, i).Value.ToString = "" Then
                        grdMain.SetCellValue(0, i, Trim(ErrorMessages(intAdjust).EditText))
                    Else
                        grdMain.SetCellValue(0, i, grdMain.GetCellValue(0, i).ToString & ", " & Trim(ErrorMessages(intAdjust).EditText))
                    End If

                    intAdjust = intAdjust + 1
                End While
            End If

        Next

        ' Child controls are validated after the grid update; any exception from that is ignored.
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        Return _BooServerError

    End Function

    ''' <summary>
    ''' Builds one fixed-width record for a grid row. It walks the field IDs listed for the given
    ''' version in order and formats each grid cell, read by the column named after its FieldID, to
    ''' its definition's length. Disabled fields still take their full width as zeros or spaces, so
    ''' the layout does not depend on which fields are enabled. Padding never shortens a value, so
    ''' values are expected to fit FieldLength. The result is empty when there are no additional
    ''' field definitions.
    ''' </summary>
    Private Function BuildRecordForServer(intRowIndex As Integer, strFormat As String) As String
        Dim intEndPtr As Integer
        Dim lngFileRecs As Integer
        Dim intRecs As Integer
        Dim intIndex As Integer

        Dim outputstring As New StringBuilder

        If ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then


            With ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo

                For i As Integer = 0 To UBound(.VersionMembership)
                    If .VersionMembership(i).VersionNumber = strFormat Then
                        For j As Integer = 0 To UBound(.VersionMembership(i).FieldID)
                            For Each ifd As ImportColumnManager.ImportColumnFieldDef In ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                                If ifd.FieldID = .VersionMembership(i).FieldID(j) Then
                                    If ifd.IsEnabled OrElse ifd.isRequired Then
                                        Select Case ifd.FieldType.Trim
                                            Case ImportColumnManager.TypeNumeric
                                                ' Numbers are right-aligned with leading zeros: "42"
                                                ' in a field of length 5 becomes "00042".
                                                outputstring.Append(grdMain(ifd.FieldID, intRowIndex).Value.ToString.Trim.PadLeft(ifd.FieldLength, "0"c))
                                            Case ImportColumnManager.TypeAlphabetic
                                                Select Case ifd.FieldID
                                                    ' Fields "001" and "002" are text but zero-filled: a
                                                    ' blank cell becomes all zeros, and a value is
                                                    ' left-padded with zeros instead of spaces.
                                                    Case "001"
                                                        If Trim(grdMain(ifd.FieldID, intRowIndex).Value.ToString) = "" Then
                                                            outputstring.Append("0".Trim.PadLeft(ifd.FieldLength, "0"c))
                                                        Else
                                                            outputstring.Append(grdMain(ifd.FieldID, intRowIndex).Value.ToString.Trim.PadLeft(ifd.FieldLength, "0"c))
                                                        End If
                                                    Case "002"
                                                        If Trim(grdMain(ifd.FieldID, intRowIndex).Value.ToString) = "" Then
                                                            outputstring.Append("0".Trim.PadLeft(ifd.FieldLength, "0"c))
                                                        Else
                                                            outputstring.Append(grdMain(ifd.FieldID, intRowIndex).Value.ToString.Trim.PadLeft(ifd.FieldLength, "0"c))
                                                        End If
                                                    ' Other text is left-aligned and space-filled: "AB"
                                                    ' in a field of length 5 becomes "AB" followed by
                                                    ' three spaces.
                                                    Case Else
                                                        outputstring.Append(grdMain(ifd.FieldID, intRowIndex).Value.ToString.Trim.PadRight(ifd.FieldLength, " "c))
                                                End Select
                                            Case ImportColumnManager.TypeDate
                                                ' Made an exception for assigning a blank value to a DateTime column.
                                                If IsDate(grdMain(ifd.FieldID, intRowIndex).Value.ToString) Then
                                                    ' A parsable date is written in the form
                                                    ' FormatTELTANORDateString produces; a blank cell
                                                    ' becomes FieldLength spaces, and any other text is
                                                    ' zero-padded as it stands.
                                                    outputstring.Append(FormatTELTANORDateString(CDate(grdMain(ifd.FieldID, intRowIndex).Value.ToString.Trim), False))
                                                Else
                                                    If Trim(grdMain(ifd.FieldID, intRowIndex).Value.ToString) = "" Then
                                                        outputstring.Append(" ".Trim.PadLeft(ifd.FieldLength, " "c))
                                                    Else
                                                        outputstring.Append(grdMain(ifd.FieldID, intRowIndex).Value.ToString.Trim.PadLeft(ifd.FieldLength, "0"c))
                                                    End If
                                                End If

                                        End Select
                                    Else
                                        ' A field that is neither enabled nor required keeps its
                                        ' slot: zeros for numbers, spaces for text and dates. A
                                        ' type outside these three adds nothing in either branch.
                                        Select Case ifd.FieldType.Trim
                                            Case ImportColumnManager.TypeNumeric
                                                outputstring.Append("0".Trim.PadLeft(ifd.FieldLength, "0"c))
                                            Case ImportColumnManager.TypeAlphabetic, ImportColumnManager.TypeDate
                                                outputstring.Append(" ".Trim.PadLeft(ifd.FieldLength, " "c))
                                        End Select


                                    End If
                                    ' Only the first definition matching the ID is used.
                                    Exit For
                                End If
                            Next
                        Next
                    End If

                Next i
            End With
        End If

        Return outputstring.ToString
    End Function

    ''' <summary>
    ''' Only add and update modes verify; in delete mode the verified flag simply stays cleared. The
    ''' menu is refreshed afterwards so Save follows the result.
    ''' </summary>
    Private Sub VerifyData()

        _booDataVerified = False

        If _FormMode = ImportMode.Format001Mode OrElse _FormMode = ImportMode.Format002Mode Then
            VerifyFormat001()
        End If

        Me.EnableDisableMenu()

    End Sub

    ''' <summary>
    ''' Sends every row, in batches of four with action V, and writes the server's per-row replies
    ''' into column 0. Unlike a save it skips no rows, so the batch sizes come straight from the row
    ''' count. Afterwards the user decides whether a run with errors may still be saved.
    ''' </summary>
    Private Sub VerifyFormat001()

        tsslMessage.Text = ""

        Dim intMod As Integer
        Dim intErrorCount As Integer

        If grdMain.RowCount <= 0 Then Exit Sub
        For i As Integer = 0 To grdMain.RowCount - 1
            ' Old status text is cleared so this run's replies are not appended to the last run's.
            grdMain.SetCellValue(0, i, "")
        Next
        Dim strFormat As String = ""

        Select Case FormMode

            ' Every mode sends the field flags first and then uses the "001" layout in batches of
            ' four.
            Case ImportMode.Format001Mode, ImportMode.Format002Mode, ImportMode.Format003Mode
                Me.InitialCall002()
                intMod = 4
                strFormat = "001"

        End Select
        ReDim ErrorMessages(0)
        _BooServerError = False

        ' Ten rows give Floor(10 / 4) = 2 full batches plus one more for the remainder of 2, so
        ' three batches of 4, 4 and 2 rows.
        Dim batchCount As Integer = CInt(Math.Floor(grdMain.RowCount / intMod))
        If grdMain.RowCount Mod intMod > 0 Then
            batchCount += 1
        End If

        Dim intTotalRecs As Integer = 0
        Dim batchRowCount As Integer = 0

        For i As Integer = 0 To batchCount - 1
            Dim batchMessage As New StringBuilder

            batchMessage.Append(TELTANORClass.UserDiNo.PadLeft(3, "0"c))              ' Dino
            batchMessage.Append(getFullYear(TELTANORClass.UserYear))
            batchMessage.Append(strFormat)
            ' batchRowCount is the row count of this batch. All batches are full except possibly
            ' the last, which takes RowCount Mod intMod rows when that is non-zero.
            If i < batchCount - 1 Then
                batchRowCount = intMod
            Else
                If grdMain.RowCount Mod intMod = 0 Then
                    batchRowCount = intMod
                Else
                    batchRowCount = grdMain.RowCount Mod intMod
                End If
            End If

            batchMessage.Append(batchRowCount.ToString.PadLeft(2, "0"c))         ' Number of detail records

            ' N marks the first batch of the run and Y every later one, the same convention the
            ' save batches use.
            If i = 0 Then
                batchMessage.Append("N")
            Else
                batchMessage.Append("Y")
            End If

            batchMessage.Append("V")
            batchMessage.Append(Space(20))

            ' intTotalRecs carries on across batches, so the records are sent in grid row order.
            For j As Integer = 0 To batchRowCount - 1
                batchMessage.Append(BuildRecordForServer(intTotalRecs, strFormat))
                intTotalRecs = intTotalRecs + 1
            Next
            ' In verify mode the reply handler records "Verified" for clean records instead of
            ' save results.
            _BooServerVerify = True
            CallServerForRecords(batchMessage.ToString)

        Next

        ' Each reply's TransactionNumber is taken as a 1-based grid row, so transaction 1 goes to
        ' row 0, and several replies for one row are joined with ", ". The Nothing slot at index 0
        ' is skipped. intErrorCount counts replies other than "Verified", so a row with two error
        ' texts counts twice.
        For Each em As ImportColumnManager.ImportColumnErrorMessage In ErrorMessages
            If em IsNot Nothing Then
                With grdMain
                    If em.EditText <> "Verified" Then
                        intErrorCount = intErrorCount + 1
                    End If
                    If .GetCellValue(0, CInt(em.TransactionNumber) - 1).ToString = "" Then
                        .SetCellValue(0, CInt(em.TransactionNumber) - 1, Trim(em.EditText))
                    Else
                        .SetCellValue(0, CInt(em.TransactionNumber) - 1, .GetCellValue(0, CInt(em.TransactionNumber) - 1).ToString & ", " & Trim(em.EditText))
                    End If
                End With
            End If
        Next

        ' With no errors the run is accepted outright. Otherwise the user may still allow a save;
        ' in add mode only rows whose status reads exactly "Verified" are then sent. The totals
        ' shown use GetUpperBound(0), the number of replies collected.
        If Not _BooServerError Then
            _booDataVerified = True
            tsslMessage.Text = "No Errors during validation.  Total Records Validated: " & ErrorMessages.GetUpperBound(0)
            MsgBox("No Errors occured during validation" & vbNewLine & vbNewLine & "Total Records Validated: " & ErrorMessages.GetUpperBound(0), MsgBoxStyle.Information, "Validate Records")

        ElseIf MsgBox("Errors occured during validation, do you want to allow a save? (Lines with errors will not be updated.)" & vbNewLine & vbNewLine & "Total Records Validated: " & ErrorMessages.GetUpperBound(0) & vbNewLine & "Error Count: " & intErrorCount, MsgBoxStyle.YesNo, "Validate Records") = MsgBoxResult.Yes Then
            _booDataVerified = True
            tsslMessage.Text = "Errors occured during validation.   Total Records Validated: " & ErrorMessages.GetUpperBound(0) & "    Error Count: " & intErrorCount & "   Save enabled, lines with errors will not be saved."
        Else
            _booDataVerified = False
            tsslMessage.Text = "Errors occured during validation.   Total Records Validated: " & ErrorMessages.GetUpperBound(0) & "    Error Count: " & intErrorCount
        End If
        Try

            Me.ValidateChildren()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts a fresh import: the grid and both flags are reset before any file is read, so an
    ''' earlier verification no longer applies.
    ''' </summary>
    Private Sub BulkImport()

        tsslMessage.Text = ""

        grdMain.ClearGrid()
        _booDataVerified = False
        _booDataSaved = False

        If _FormMode = ImportMode.Format001Mode OrElse _FormMode = ImportMode.Format002Mode OrElse _FormMode = ImportMode.Format003Mode Then
            BulkImportFormat001()
        End If

        Me.EnableDisableMenu()

    End Sub

    ''' <summary>
    ''' Describes the file to the grid as fixed-width columns taken from the sorted enabled field
    ''' definitions, lets the grid read the user's file, and copies each imported row into the grid.
    ''' Nothing happens when no global field information is loaded.
    ''' </summary>
    Private Sub BulkImportFormat001()
        If Not IsNothing(ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo) Then

            Dim intIndex As Integer = -1
            Dim enabledFieldDefs(), sortedFieldDefs() As ImportColumnManager.ImportColumnFieldDef

            ' Find the index of the format version
            For i As Integer = 0 To UBound(ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionRecord)
                If (FormMode = ImportMode.Format001Mode AndAlso
                    ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionRecord(i).VersionNumber = "001") OrElse
                   (FormMode = ImportMode.Format002Mode AndAlso
                    ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionRecord(i).VersionNumber = "002") Then
                    Exit For
                ElseIf (FormMode = ImportMode.Format003Mode AndAlso
                    ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionRecord(i).VersionNumber = "003") Then
                    Exit For

                End If
            Next i
            ' enabledCount counts the additional definitions that are enabled or required. The
            ' grid is told to expect that many import columns and the copy loop below reads
            ' exactly that many, so it has to match the number of columns defined from
            ' sortedFieldDefs.
            Dim enabledCount As Integer = 0
            For Each ifd As ImportColumnManager.ImportColumnFieldDef In ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                If ifd.IsEnabled Then
                    enabledCount += 1
                ElseIf ifd.isRequired Then
                    enabledCount += 1
                End If
            Next

            ' The sort works on a copy, so the shared EnabledFieldDefs array keeps its own order;
            ' it uses the definitions' own comparison, the same order LoadMetadata gives the grid
            ' columns.
            enabledFieldDefs = ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.EnabledFieldDefs
            ReDim sortedFieldDefs(enabledFieldDefs.Length - 1)
            Array.Copy(enabledFieldDefs, sortedFieldDefs, enabledFieldDefs.Length)
            Array.Sort(sortedFieldDefs)

            Dim importcolumn As Integer = -1

            With grdMain
                .ImportAllowFixedLengthFile = True
                .ImportColumns = enabledCount
                .ImportReturnFixedLengthFileRow = True
                ' Positions are 1-based and run on from one field to the next: lengths 3, 10 and 8
                ' give starting positions 1, 4 and 14.
                Dim Position As Integer = 1
                For Each ifd As ImportColumnManager.ImportColumnFieldDef In sortedFieldDefs
                    ' The "AAA" definition gets no file column, so file columns are numbered only
                    ' across the other fields.
                    If ifd.FieldID = "AAA" Then Continue For
                    importcolumn += 1
                    Dim columndataname = "Column" + importcolumn.ToString
                    .ImportColumnDataName(importcolumn) = columndataname
                    ' Every field type is imported as AlphaOrDecimal; numeric padding and date
                    ' formatting happen only when BuildRecordForServer builds a record.
                    Select Case ifd.FieldType.Trim
                        Case ImportColumnManager.TypeAlphabetic
                            .ImportColumnType(importcolumn) = Global.TELTANORSystem.GUI.Controls.TELTANORGridNET.ColumnImportType.AlphaOrDecimal
                        Case ImportColumnManager.TypeDate
                            .ImportColumnType(importcolumn) = Global.TELTANORSystem.GUI.Controls.TELTANORGridNET.ColumnImportType.AlphaOrDecimal
                        Case ImportColumnManager.TypeNumeric
                            .ImportColumnType(importcolumn) = Global.TELTANORSystem.GUI.Controls.TELTANORGridNET.ColumnImportType.AlphaOrDecimal
                        Case Else
                            .ImportColumnType(importcolumn) = Global.TELTANORSystem.GUI.Controls.TELTANORGridNET.ColumnImportType.AlphaOrDecimal
                    End Select

                    .ImportColumnHeader(importcolumn) = ifd.FieldNameShort.Trim
                    .ImportColumnRequired(importcolumn) = False
                    .ImportColumnMaxLen(importcolumn) = ifd.FieldLength
                    .ImportColumnFixedLengthSize(importcolumn) = ifd.FieldLength
                    .ImportColumnFixedLengthPosition(importcolumn) = Position
                    Position += ifd.FieldLength
                Next
            End With


            ' Rows are copied only when ImportUserData returns True.
            If (grdMain.ImportUserData()) Then


                With grdMain
                    _FileNumber = _FileNumber + 1
                    Dim totalrows As Integer
                    Try
                        totalrows = grdMain.RowCount
                    Catch
                    End Try
                    'Add each imported row to the grid and display
                    For i As Integer = 0 To .ImportRows - 1
                        .AddRow()
                        For j As Integer = 0 To .ImportColumns - 1
                            Dim columndataname = "Column" + j.ToString
                            ' Import column j goes to grid column j + 1, leaving column 0 for the
                            ' status text the verify and save steps write. Row i is the row just
                            ' added, because BulkImport cleared the grid first.
                            .SetCellValue(j + 1, i, .ImportGetCellData(i, columndataname))
                        Next
                    Next
                End With

            End If

        End If

    End Sub

    Private Function CreateFixedLengthString(lngRow As Integer) As String

        Dim strFixedLength As String = ""

        Return strFixedLength

    End Function

    ''' <summary>
    ''' Resets the grid to a single read-only Status column keyed "AAA", with a monospaced font in
    ''' which fixed-width values line up.
    ''' </summary>
    Private Sub FormatMainGrid()

        With grdMain
            .ClearGrid()

            .Columns.Add("AAA", "Status")

            .Columns(0).HeaderText = "Status"
            .Columns(0).Width = 100
            .Columns(0).ReadOnly = True
            .Columns(0).Visible = True
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

            .GridFont = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            .HeaderFont = New Font("Courier New", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
            .Editable = True
            .ReadOnly = False
            .RowHeadersWidth = 25
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        End With

    End Sub

    ''' <summary>
    ''' Import is always available. Verify is offered only in add mode, with rows present and
    ''' nothing saved since the last import or clear; any error while deciding turns it off. Save is
    ''' offered after an accepted verification, or in update and delete modes as soon as there are
    ''' rows, since Verify stays disabled in those modes.
    ''' </summary>
    Private Sub EnableDisableMenu()


        tsbBulkImport.Enabled = True
        tsmImportData.Enabled = True
        Try
            Select Case FormMode
                Case ImportMode.Format001Mode
                    If grdMain.RowCount = 0 Then
                        tsmVerify.Enabled = False
                        tsbVerify.Enabled = False
                    Else
                        If _booDataSaved Then
                            tsmVerify.Enabled = False
                            tsbVerify.Enabled = False
                        Else
                            tsmVerify.Enabled = True
                            tsbVerify.Enabled = True
                        End If
                    End If

                Case ImportMode.Format002Mode, ImportMode.Format003Mode
                    tsmVerify.Enabled = False
                    tsbVerify.Enabled = False
            End Select
        Catch ex As Exception
            tsmVerify.Enabled = False
            tsbVerify.Enabled = False
        End Try
        If _booDataVerified OrElse ((FormMode = ImportMode.Format002Mode OrElse FormMode = ImportMode.Format003Mode) AndAlso grdMain.RowCount > 0) Then
            tsmSave.Enabled = True
            tsbSave.Enabled = True
            tsmSaveClose.Enabled = True
        Else
            tsmSave.Enabled = False
            tsbSave.Enabled = False
            tsmSaveClose.Enabled = False
        End If


    End Sub

    Private Sub DisplayStatus(msg As String)
        tslStatus.Text = msg

    End Sub

    Private Sub SetupMenuIcons()

        Me.Icon = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCONTACT24")
        tsmSave.ToolTipText = "Save"
        tsmSave.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsmSaveClose.ToolTipText = "Save and Close"
        tsmSaveClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFOLDERCLOSEDANDDISK24").ToBitmap
        tsmPrint.ToolTipText = "Print this Form"
        tsmPrint.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsmClose.ToolTipText = "Close this Form"
        tsmClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tsmGridOutput.ToolTipText = "Grid Output"
        tsmGridOutput.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap
        tsmVerify.ToolTipText = "Verify Data"
        tsmVerify.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCONFIG24").ToBitmap
        tsmImportData.ToolTipText = "Import Data"
        tsmImportData.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQUICKADD24").ToBitmap
        tsmClearGrid.ToolTipText = "Clear Grid"
        tsmClearGrid.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap

        picConfigureSearch.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoTOOLS24").ToBitmap
    End Sub
    Private Sub SetupToolbar()

        tsbSave.ToolTipText = "Save [F9]"
        tsbSave.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsbClose.ToolTipText = "Close [F12]"
        tsbClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tsbPrintForm.ToolTipText = "Print this Form [F11]"
        tsbPrintForm.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsbGridOutput.ToolTipText = "Grid Output [Shift + F11]"
        tsbGridOutput.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap
        tsbVerify.ToolTipText = "Verify Data"
        tsbVerify.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCONFIG24").ToBitmap
        tsbBulkImport.ToolTipText = "Bulk Import"
        tsbBulkImport.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQUICKADD24").ToBitmap
        tsbClearGrid.ToolTipText = "Clear Grid [F5]"
        tsbClearGrid.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap

    End Sub

    ''' <summary>
    ''' Builds the district text, adding " - " and the name when dctDistrict has an entry for the
    ''' user's district number; failures are ignored.
    ''' </summary>
    Private Sub UpdateFormCaption()
        Dim strDistrict As String
        Try
            Dim xDistrict As New GLDSYS.DISTRICT(Nothing)
            strDistrict = TELTANORClass.UserDiNo
            ' Use a single instance of each master file row

            If dctDistrict.ContainsKey(strDistrict) Then
                xDistrict = CType(dctDistrict(strDistrict), GLDSYS.DISTRICT)
            End If
            If xDistrict.Name IsNot Nothing Then
                strDistrict += " - " & xDistrict.Name
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the column configuration dialog for the current mode. When it reports changed data,
    ''' the form is hidden while the grid is emptied and rebuilt from the field definitions, which
    ''' drops any imported rows. The Finally block shows the form again even if the rebuild throws.
    ''' </summary>
    Private Sub tsmConfigureSearch_Click(sender As Object, e As EventArgs) Handles tsmConfigureSearch.Click, picConfigureSearch.Click

        Try
            With frmConfigureFASImport
                .FormMode = FormMode
                .ShowDialog()
                If .DataChanged Then
                    Me.Visible = False
                    Application.DoEvents()
                    grdMain.Rows.Clear()
                    grdMain.Columns.Clear()
                    FormatMainGrid()
                    Me.LoadMetadata()

                    Try
                        ' frmWait may not be open, so a failing Close is ignored.
                        frmWait.Close()
                    Catch ex As Exception

                    End Try
                End If
            End With
        Catch ex As Exception

        Finally
            Me.Visible = True
            Application.DoEvents()
        End Try

    End Sub

    Private Sub RefreshDataInGrid(sender As Object, e As EventArgs)



    End Sub
    ''' <summary>
    ''' Rebuilds the grid columns from the enabled field definitions, one column per distinct
    ''' FieldID and keyed by that ID, so BuildRecordForServer can read cells by ID. Each column's
    ''' display index is its place in the sorted list, and it is visible when the field is displayed
    ''' or required. Always returns True.
    ''' </summary>
    Private Function LoadMetadata() As Boolean
        Dim colHeader As DataGridViewColumn
        Dim colIndex As Integer

        Dim fieldsInfo = ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo

        Dim PermanentFieldDefinitions() As ImportColumnManager.ImportColumnFieldDef
        Dim EnabledFieldDefinitions() As ImportColumnManager.ImportColumnFieldDef
        Dim UnusedAdditionalFieldDefinitions() As ImportColumnManager.ImportColumnFieldDef

        PermanentFieldDefinitions = fieldsInfo.PermanentFieldDefs
        EnabledFieldDefinitions = fieldsInfo.EnabledFieldDefs
        UnusedAdditionalFieldDefinitions = fieldsInfo.UnusedAdditionalFieldDefs

        Dim sortedifdarray(), sortedFieldDefs() As ImportColumnManager.ImportColumnFieldDef

        ReDim sortedFieldDefs(EnabledFieldDefinitions.Length - 1)
        Array.Copy(EnabledFieldDefinitions, sortedFieldDefs, EnabledFieldDefinitions.Length)
        Array.Sort(sortedFieldDefs)

        Try
            ' Any failure while clearing is ignored, and the columns are still rebuilt.
            grdMain.ClearGrid()
            grdMain.Columns.Clear()
        Catch ex As Exception

        End Try
        colHeader = Nothing
        Dim intInsertPos As Integer = 0
        ' Columns are added in the sorted order, so that each column's index is its display index
        ' and the file position that BulkImportFormat001 gives it.
        For Each ifd As ImportColumnManager.ImportColumnFieldDef In sortedFieldDefs

            If ifd.IsAdditionalField OrElse ifd.isRequired Then
                Dim columnkey As String = ifd.FieldID
                ' A FieldID that repeats gets one column; a later definition with the same ID only
                ' restyles it.
                If Not grdMain.Columns.Contains(columnkey) Then grdMain.Columns.Add(columnkey, ifd.FieldNameShort)
                intInsertPos = Array.IndexOf(sortedFieldDefs, ifd)
                colHeader = grdMain.Columns(columnkey)
            Else
                Dim columnkey As String = ifd.FieldID
                If Not grdMain.Columns.Contains(columnkey) Then grdMain.Columns.Add(columnkey, ifd.FieldNameShort)
                colIndex = Array.IndexOf(PermanentFieldDefinitions, ifd)
                intInsertPos = Array.IndexOf(sortedFieldDefs, ifd)
                colHeader = grdMain.Columns(columnkey)
            End If

            With colHeader

                If ifd.IsAdditionalField OrElse ifd.isRequired Then

                    ' Only additional or required fields get an alignment: numbers right-aligned,
                    ' everything else left-aligned.
                    If ifd.FieldType = ImportColumnManager.TypeNumeric Then
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Else
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    End If

                    .HeaderText = ifd.FieldNameShort

                    .DisplayIndex = intInsertPos

                    .Visible = ifd.IsDisplayed OrElse ifd.isRequired

                Else

                    .HeaderText = ifd.FieldNameShort
                    .DisplayIndex = intInsertPos
                    .Visible = ifd.IsDisplayed OrElse ifd.isRequired
                End If

            End With
        Next


        Return True


    End Function


    ''' <summary>
    ''' Sends one batch string as command 02, option 01, and waits in a DoEvents loop until
    ''' ProcessCallServerForRecords sees a final status or HandleTimeout fires. The handler appends
    ''' replies to ErrorMessages, so callers reset that array once before the first batch, not
    ''' before each one. It always returns True; errors show only through _BooServerError.
    ''' </summary>
    Private Function CallServerForRecords(ByRef parms As String) As Boolean
        Const strTaskGroup As String = "FAFADI"
        Const strTask As String = "GENERAL"

        EntryPoint._SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        EntryPoint._SCB.ResetRecords()
        _ValidatedRecords = Nothing


        AddHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCallServerForRecords
        AddHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout

        _MySocket = EntryPoint._MySocketProxy

        _MySocket.TaskInfo = New ServerTaskInfo("QFAS", strTaskGroup, strTask)
        _MySocket.CommandInfo = New ServerCommandInfo(_MySocket.TaskInfo, "02", "01", "00", "N", parms)

        ' Same wait pattern as InitialCall002: the flag is set before sending and cleared only by
        ' the handlers.
        _IsProcessing = True
        With _MySocket
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        While _IsProcessing
            Application.DoEvents()
        End While

        Try
            RemoveHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCallServerForRecords
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try
        Return True

    End Function

    ''' <summary>
    ''' Handles replies to command 02, option 01, and ignores any other command arriving on the
    ''' shared callback. Statuses 01 and 02 keep the caller waiting, and 02 also carries a record to
    ''' parse. 03 ends the call, while 04 or any other status marks an error, shows the text and
    ''' ends the call.
    ''' </summary>
    Private Sub ProcessCallServerForRecords(sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, strInfo As String, ServerReqStatus As Global.TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim intRecSize As Integer
        Dim intCalls As Integer
        If MH.strCmd = "02" And MH.strOption = "01" Then

            intRecSize = CInt(MH.strRec_Size)
            intCalls = CInt(MH.strNum_Recs)

            Select Case MH.strStatus
                Case "01"
                    _IsProcessing = True
                Case "02"

                    _IsProcessing = True

                    Try
                        ' The verify and save branches parse error text the same way; they differ
                        ' only in how a clean record is labelled.
                        If _BooServerVerify Then


                            Dim intRecsProcessed As Integer
                            Dim intPtr As Integer

                            intRecsProcessed = 0
                            ' The first three characters give the offset where error text begins.
                            ' When the reply is longer than that offset, it is read as a series of
                            ' messages, each as long as the three-digit size at position 26, with
                            ' the text starting nine characters into each message. An offset of
                            ' 30, a size of 30 and a length of 90 give two messages with
                            ' 21-character texts at positions 39 and 69.
                            If intCalls > 0 Then
                                intPtr = CInt(Mid(strInfo, 1, 3))
                                If strInfo.Length > intPtr Then
                                    While intPtr < strInfo.Length
                                        intRecsProcessed = intRecsProcessed + 1
                                        ReDim Preserve ErrorMessages(UBound(ErrorMessages) + 1)
                                        ' ReDim Preserve grows the array by one while keeping
                                        ' replies from earlier batches of the same run.
                                        ErrorMessages(UBound(ErrorMessages)) = New ImportColumnManager.ImportColumnErrorMessage
                                        With ErrorMessages(UBound(ErrorMessages))
                                            ' Transaction number and size come from the same fixed
                                            ' positions for every message, so all messages in one
                                            ' reply carry the same transaction number.
                                            .TransactionNumber = Mid(strInfo, 4, 5)
                                            .EditText = Mid(strInfo, intPtr + 9, CInt(Mid(strInfo, 26, 3)) - 9)
                                            .ErrorGiven = True
                                        End With


                                        intPtr = intPtr + CInt(Mid(strInfo, 26, 3))
                                        ' Any error text marks the whole run as having errors.
                                        _BooServerError = True
                                    End While
                                Else
                                    ' A reply no longer than its offset carries no error text and
                                    ' counts as one clean record.
                                    intRecsProcessed = intRecsProcessed + 1
                                    ReDim Preserve ErrorMessages(UBound(ErrorMessages) + 1)
                                    ErrorMessages(UBound(ErrorMessages)) = New ImportColumnManager.ImportColumnErrorMessage
                                    With ErrorMessages(UBound(ErrorMessages))
                                        .TransactionNumber = Mid(strInfo, 4, 5)

                                        .EditText = "Verified"
                                        .ErrorGiven = False
                                    End With
                                End If
                            End If
                        Else 'Processing adding or updating    

                            Dim intRecsProcessed As Integer
                            Dim intPtr As Integer

                            intRecsProcessed = 0
                            If intCalls > 0 Then
                                intPtr = CInt(Mid(strInfo, 1, 3))
                                If strInfo.Length > intPtr Then
                                    While intPtr < strInfo.Length
                                        intRecsProcessed = intRecsProcessed + 1
                                        ReDim Preserve ErrorMessages(UBound(ErrorMessages) + 1)
                                        ErrorMessages(UBound(ErrorMessages)) = New ImportColumnManager.ImportColumnErrorMessage
                                        With ErrorMessages(UBound(ErrorMessages))
                                            .TransactionNumber = Mid(strInfo, 4, 5)
                                            .EditText = Mid(strInfo, intPtr + 9, CInt(Mid(strInfo, 26, 3)) - 9)
                                            .ErrorGiven = True
                                        End With


                                        intPtr = intPtr + CInt(Mid(strInfo, 26, 3))
                                        _BooServerError = True
                                    End While
                                Else
                                    intRecsProcessed = intRecsProcessed + 1
                                    ReDim Preserve ErrorMessages(UBound(ErrorMessages) + 1)
                                    ErrorMessages(UBound(ErrorMessages)) = New ImportColumnManager.ImportColumnErrorMessage
                                    With ErrorMessages(UBound(ErrorMessages))
                                        .TransactionNumber = Mid(strInfo, 4, 5)
                                        ' A clean save is labelled by mode, and the ten characters
                                        ' from position 12 are kept as the asset number, which
                                        ' SaveFormat001 writes to the grid in add mode.
                                        Select Case _FormMode
                                            Case ImportMode.Format001Mode
                                                .EditText = "Added"
                                            Case ImportMode.Format002Mode
                                                .EditText = "Updated"
                                            Case ImportMode.Format003Mode
                                                .EditText = "Deleted"
                                        End Select
                                        .ErrorGiven = False
                                        .AssetNumber = Mid(strInfo, 12, 10)
                                    End With
                                End If
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                ' The final reply of a save is kept as the job number when it starts with " #J";
                ' in every case the wait ends.
                Case "03"
                    If Not _BooServerVerify Then
                        If Mid(strInfo, 1, 3) = " #J" Then
                            _JobNumber = strInfo.Trim
                        End If
                    End If
                    _IsProcessing = False
                Case "04"
                    _BooServerError = True
                    MsgBox(strInfo, vbOKOnly)

                    _IsProcessing = False
                Case Else
                    _BooServerError = True
                    MsgBox(strInfo, vbOKOnly)

                    _IsProcessing = False
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Handles only replies to command 09, option 01: 01 and 02 keep waiting without reading any
    ''' data, 03 ends the wait, and 04 or any other status sets the error flag, shows the text and
    ''' ends the wait.
    ''' </summary>
    Private Sub ProcessCallInitialize002(sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, strInfo As String, ServerReqStatus As Global.TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim intRecSize As Integer
        Dim intCalls As Integer

        If MH.strCmd = "09" And MH.strOption = "01" Then

            intRecSize = CInt(MH.strRec_Size)
            intCalls = CInt(MH.strNum_Recs)
            Select Case MH.strStatus
                Case "01"
                    _IsProcessing = True
                Case "02"
                    _IsProcessing = True

                Case "03"
                    _IsProcessing = False
                Case "04"
                    _BooServerError = True
                    MsgBox(strInfo, vbOKOnly)

                    _IsProcessing = False
                Case Else
                    _BooServerError = True
                    MsgBox(strInfo, vbOKOnly)

                    _IsProcessing = False
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Ends whichever wait is in progress: both reply handlers and this handler are detached, the
    ''' busy flag is cleared so the DoEvents loop exits, and any progress window is closed. The
    ''' removals the waiting function runs afterwards are wrapped in Try blocks of their own.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)

        Try
            RemoveHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCallServerForRecords
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._SCB.NotifyProcessCommand, AddressOf ProcessCallInitialize002
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try

        _IsProcessing = False

        Try
            TELTANORNetBase.TELTANORGlobal.CloseProgress()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows help for the current mode from the VersionText records whose trimmed VersionID matches
    ''' "001" or "002". Delete mode sets no code, so only records with a blank VersionID are listed.
    ''' When no FieldText is loaded the help window is not shown at all; other errors still show
    ''' whatever lines were added.
    ''' </summary>
    Private Sub tsmHelpFixedAsset_Click(sender As Object, e As EventArgs) Handles tsmHelpFixedAsset.Click
        ' When no print location is configured, it falls back to the temp path set on load.
        If inpMain.FileSaveLocation Is Nothing OrElse inpMain.FileSaveLocation.Trim = "" Then
            inpMain.FileSaveLocation = _FilePathTemp
        End If
        inpMain.SetDefaultFontSize = New System.Drawing.Font("Courier New", 10)
        inpMain.SetFormWidth = 900
        inpMain.ClearText()

        Try

            If IsNothing(ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.FieldText) Then
                Exit Sub
            End If

            ' Get help by version code
            Dim strVersionCode = ""
            Select Case FormMode
                Case ImportMode.Format001Mode
                    strVersionCode = "001"
                Case ImportMode.Format002Mode
                    strVersionCode = "002"
            End Select
            For Each vtr As ImportColumnManager.ImportColumnVersionTextRecord In ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionText
                If Trim(vtr.VersionID) = strVersionCode Then
                    inpMain.AddLine(vtr.FieldText, 0)
                End If
            Next
        Catch
        End Try

        inpMain.ShowInstaPrint(False)

    End Sub

    ''' <summary>
    ''' Switches to add mode: clears the grid, checks only the import buttons, enables
    ''' configuration, sets the mode and version "001", and rebuilds the columns. Clearing first
    ''' means rows loaded in one mode are never sent under another.
    ''' </summary>
    Private Sub tsbImportAssets_Click(sender As Object, e As EventArgs) Handles tsbImportAssets.Click, tsmImportAssets.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Try
                grdMain.ClearGrid()
                grdMain.Columns.Clear()
            Catch ex As Exception

            End Try
            tsbImportAssets.Checked = True
            tsmImportAssets.Checked = True
            tsbUpdateAssets.Checked = False
            tsmUpdateAssets.Checked = False
            tsbDeleteAssets.Checked = False
            tsmDeleteAssets.Checked = False
            tsmConfigureSearch.Enabled = True
            FormMode = ImportMode.Format001Mode
            ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionNumber = "001"
            LoadMetadata()
            Me.EnableDisableMenu()
            Me.Cursor = Windows.Forms.Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same switch for update mode, setting version "002" before the columns are rebuilt.
    ''' </summary>
    Private Sub tsbUpdateAssets_Click(sender As Object, e As EventArgs) Handles tsbUpdateAssets.Click, tsmUpdateAssets.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Try
                grdMain.ClearGrid()
                grdMain.Columns.Clear()
            Catch ex As Exception

            End Try
            tsbImportAssets.Checked = False
            tsmImportAssets.Checked = False
            tsbUpdateAssets.Checked = True
            tsmUpdateAssets.Checked = True
            tsbDeleteAssets.Checked = False
            tsmDeleteAssets.Checked = False
            tsmConfigureSearch.Enabled = True
            FormMode = ImportMode.Format002Mode
            ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionNumber = "002"
            LoadMetadata()
            Me.EnableDisableMenu()
            Me.Cursor = Windows.Forms.Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Same switch for delete mode with version "003"; here the configuration item is disabled.
    ''' </summary>
    Private Sub tsbDeleteAssets_Click(sender As Object, e As EventArgs) Handles tsmDeleteAssets.Click, tsbDeleteAssets.Click
        If Me.Cursor <> Windows.Forms.Cursors.WaitCursor Then
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Try
                grdMain.ClearGrid()
                grdMain.Columns.Clear()
            Catch ex As Exception

            End Try
            tsbImportAssets.Checked = False
            tsmImportAssets.Checked = False
            tsbUpdateAssets.Checked = False
            tsmUpdateAssets.Checked = False
            tsbDeleteAssets.Checked = True
            tsmDeleteAssets.Checked = True
            tsmConfigureSearch.Enabled = False
            FormMode = ImportMode.Format003Mode
            ImportColumnManager.ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo.VersionNumber = "003"
            LoadMetadata()
            Me.EnableDisableMenu()
            Me.Cursor = Windows.Forms.Cursors.Default
        End If
    End Sub
End Class
