' Fetches quick-peek definitions and their detail records from a server over a socket proxy, and
' shows the detail in a grid dialog. GetQuickPeeks and GetQuickPeekDetails each register callback
' handlers on the shared _SCB object, send a command "10" request, then pump window messages until
' a handler or HandleTimeOut clears the shared _IsProcessing flag. The handlers parse the cached
' fixed-width records into the nested structures and leave the result in a shared field, which the
' request method then returns. Because the flag, socket and result fields are Shared, overlapping
' requests would share one flag and one result field.
Option Strict On
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports System.Text

Partial Public Class QuickPeekManager

    Private Shared _SearchSocket As TELTANORSocketProxy
    ''' <summary>
    ''' Set True just before each send; the receive handlers and HandleTimeOut clear it, and the
    ''' request methods spin on it.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    Private Shared _QuickPeekDetail As QUICKPEEK_DETAIL
    ''' <summary>
    ''' Every request sends this command code with one of the two option codes, and each handler
    ''' checks both, so replies for other commands or options are ignored.
    ''' </summary>
    Private Const C_CMD_QP As String = "10"
    Private Const C_OPTION_PEEK As String = "01"
    Private Const C_OPTION_DETAILS As String = "02"

    ''' <summary>
    ''' Returns False when the server does not support the quick peek, when its security spec has no
    ''' resolved source forms, or when any resolved form's flag trims to "X". An empty resolved
    ''' array passes and gives True. FromString leaves theActualSourceForms as Nothing, so a quick
    ''' peek stays hidden until that array is filled in.
    ''' </summary>
    Public Shared Function ShouldQPBeDisplayed(ByVal theQP As QUICK_PEEK) As Boolean

        If Not theQP.ServerSupportFlag Then
            Return False
        End If

        If theQP.SecuritySpec.theActualSourceForms Is Nothing Then
            Return False
        End If

        For Each node As LinkNode In theQP.SecuritySpec.theActualSourceForms
            If Trim(node.SecurityFlag) = "X" Then
                Return False
            End If
        Next

        Return True

    End Function

    Public Shared Function GetQuickPeekDetails(ByRef SearchSocket As TELTANORSocketProxy, ByVal QPRB As QUICKPEEK_REQUESTBUFFER) As QUICKPEEK_DETAIL
        Dim strKey As String
        strKey = QPRB.ToString
        ' The key is the 200-character rendering of the request buffer. Cached records are reset
        ' first so that records from an earlier request are not parsed again.
        _SCB.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _SCB.ResetRecords()
        _mainForm.DisplayStatus("Registering Callback Delegate..")
        AddHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
        _SearchSocket = SearchSocket
        Dim ti As ServerTaskInfo = New ServerTaskInfo("HRE", "HRPPMN", "GENERAL")
        Dim ci As ServerCommandInfo
        ci = New ServerCommandInfo(ti, C_CMD_QP, C_OPTION_DETAILS, "00", "N", strKey)
        ' Cleared before sending so that a timeout, or a reply with an unhandled status, returns
        ' Nothing rather than the previous request's detail.
        _QuickPeekDetail = Nothing
        _IsProcessing = True
        _SearchSocket.SendCommand(ti, ci)
        _mainForm.DisplayStatus("Query sent to server. Waiting for reply..")
        ' DoEvents keeps processing window messages while this call blocks; the loop ends only
        ' when a handler or HandleTimeOut sets _IsProcessing to False.
        Do While _IsProcessing = True
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' Removal is repeated here with errors ignored so that the details handler is detached on
        ' every path, including a timeout, where HandleTimeOut detaches only itself and the list
        ' handler.
        Try
            RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
            RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
        Catch ex As Exception

        End Try
        _mainForm.DisplayStatus(Nothing)
        Return _QuickPeekDetail
    End Function

    Public Structure QUICK_PEEK_SECURITY_SPEC
        Public Const Size As Integer = 100
        Public QPSecurityIndicator As String
        Public ID As String
        Public SourceFormID As String
        Public RFU As String

        Public theActualSourceForms() As LinkNode
        ''' <summary>
        ''' Parses a SECURITY record into an 8-character indicator, an 8-character ID, a 4-character
        ''' source form ID at offset 16, and everything from offset 20 as RFU. Nothing, or a string
        ''' shorter than 100 characters, gives a default spec with every field Nothing.
        ''' </summary>
        Public Shared Function FromString(ByVal theString As String) As QUICK_PEEK_SECURITY_SPEC
            Dim rv As QUICK_PEEK_SECURITY_SPEC
            If theString Is Nothing Then
                Return rv
            End If
            If theString.Length < Size Then
                Return rv
            End If
            With rv
                .QPSecurityIndicator = theString.Substring(0, 8)
                .ID = theString.Substring(8, 8)
                .SourceFormID = theString.Substring(16, 4) ' tables/forms, resolved later when modules are resolved
                .RFU = theString.Substring(20)
                .theActualSourceForms = Nothing ' this will end up being resolved 
            End With

            Return rv
        End Function
    End Structure

    Public Structure QUICK_PEEK
        Public Const Size As Integer = 100
        Public ID As String
        Public Description As String
        Public ClassID As String
        Public ServerSupportFlag As Boolean
        Public DefaultLabel As String
        Public RFU As String
        Public CustomLabel As String
        Public SecuritySpec As QUICK_PEEK_SECURITY_SPEC
        ''' <summary>
        ''' Layout: ID at 0-7, Description at 8-57, ClassID at 58-60, support flag at 61,
        ''' DefaultLabel at 62-71, and RFU from 72, which is 28 characters for a 100-character
        ''' record. Shorter input returns a default value whose ServerSupportFlag is False.
        ''' </summary>
        Public Shared Function FromString(ByVal theString As String) As QUICK_PEEK
            Dim rv As QUICK_PEEK
            If theString Is Nothing Then
                Return rv
            End If
            If theString.Length < Size Then
                Return rv
            End If

            With rv
                .ID = theString.Substring(0, 8)
                .Description = theString.Substring(8, 50)
                .ClassID = theString.Substring(58, 3)
                .ServerSupportFlag = HPYesNoToBoolean(theString.Substring(61, 1))
                .DefaultLabel = theString.Substring(62, 10)
                ' CustomLabel starts equal to DefaultLabel, and ToString returns CustomLabel, so a
                ' list bound to these values shows the label.
                .CustomLabel = .DefaultLabel
                .RFU = theString.Substring(72)
                ' A fresh spec has theActualSourceForms set to Nothing; ProcessGetQuickPeeks
                ' replaces the spec when a SECURITY record pairs with this entry.
                .SecuritySpec = New QUICK_PEEK_SECURITY_SPEC
            End With
            Return rv
        End Function

        Public Overrides Function ToString() As String
            ' get the custom label, qp
            Return CustomLabel
        End Function

    End Structure

    ''' <summary>
    ''' The fields total 8 + 12 + 2 + 178 = 200 characters, which matches Size.
    ''' </summary>
    Public Structure QUICKPEEK_REQUESTBUFFER
        Public Const Size As Integer = 200
        Public QuickPeekID As String
        Public Di0SSN As String
        Public FiscalYear As String
        Public GenericArea As String

        Public Sub New(ByVal id As String, _
                              ByVal Di As String, _
                              ByVal ssn As String, _
                              ByVal pGenericArea As String)
            ' The four-argument form passes "00" as the fiscal year.
            Me.New(id, Di, ssn, "00", pGenericArea)
        End Sub

        Public Sub New(ByVal id As String, _
                              ByVal Di As String, _
                              ByVal ssn As String, _
                              ByVal FY As String, _
                              ByVal pGenericArea As String)
            ' A Nothing argument leaves its field Nothing, and ToString later fills that field
            ' with blanks or zeros.
            If Not id Is Nothing Then
                Me.QuickPeekID = CoreRoutines.GetFixedLengthString(id, 8, " "c, True)
            End If
            If Not Di Is Nothing AndAlso Not ssn Is Nothing Then
                ' Built from a 2-character Di, a literal "0" and a 9-character ssn, giving the 12
                ' characters that ToString pads to when the field is empty.
                Me.Di0SSN = CoreRoutines.GetFixedLengthString(Di, 2, "0"c, False) & _
                   "0" & _
                   CoreRoutines.GetFixedLengthString(ssn, 9, "0"c, False)
            End If
            If Not FY Is Nothing Then
                Me.FiscalYear = CoreRoutines.GetFixedLengthString(FY, 2, "0"c, False)
            End If
            If Not pGenericArea Is Nothing Then
                Me.GenericArea = CoreRoutines.GetFixedLengthString(pGenericArea, 178, " "c, True)
            End If

        End Sub

        ''' <summary>
        ''' A field with non-blank content is appended as it is. A Nothing or all-blank field is
        ''' replaced by spaces of its width (8, 12 or 178), or by "00" for the fiscal year, so the
        ''' later fields keep fixed offsets. Example: with only a quick peek ID set, the result is
        ''' that ID, 12 spaces, "00", then 178 spaces.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            If Not Me.QuickPeekID Is Nothing Then
                If Trim(Me.QuickPeekID).Length > 0 Then
                    sb.Append(Me.QuickPeekID)
                Else
                    sb.Append(Space(8))
                End If
            Else
                sb.Append(Space(8))
            End If
            If Not Me.Di0SSN Is Nothing Then
                If Trim(Me.Di0SSN).Length > 0 Then
                    sb.Append(Me.Di0SSN)
                Else
                    sb.Append(Space(12))
                End If
            Else
                sb.Append(Space(12))
            End If
            If Not Me.FiscalYear Is Nothing Then
                If Trim(Me.FiscalYear).Length > 0 Then
                    sb.Append(Me.FiscalYear)
                Else
                    sb.Append(StrDup(2, "0"))
                End If
            Else
                sb.Append(StrDup(2, "0"))
            End If
            If Not Me.GenericArea Is Nothing Then
                If Trim(Me.GenericArea).Length > 0 Then
                    sb.Append(Me.GenericArea)
                Else
                    sb.Append(Space(178))
                End If
            Else
                sb.Append(Space(178))
            End If
            Return sb.ToString
        End Function
    End Structure

    Public Structure QUICKPEEK_HEADER
        Public Const Size As Integer = 200
        Public HeaderIndicator As String
        Public OutputType As String
        Public RecordLength As Integer
        Public RFU As String 'bytes 7-200
        ''' <summary>
        ''' Input shorter than 200 characters gives a default header, and longer input is cut to
        ''' 200. The record length comes from the 4 characters at offsets 2-5, trimmed, so "  80"
        ''' gives 80; blanks or other non-numeric text give 0 instead of an exception.
        ''' </summary>
        Public Shared Function FromString(ByVal theString As String) As QUICKPEEK_HEADER
            Dim rv As QUICKPEEK_HEADER
            If theString Is Nothing Then
                Return rv
            End If
            If theString.Length < Size Then
                Return rv
            End If
            If theString.Length > Size Then
                theString = theString.Substring(0, Size)
            End If
            With rv
                .HeaderIndicator = theString.Substring(0, 1)
                .OutputType = theString.Substring(1, 1)
                Try
                    .RecordLength = Integer.Parse(Trim(theString.Substring(2, 4)))
                Catch ex As Exception
                    .RecordLength = 0
                End Try
                .RFU = theString.Substring(6)
            End With
            Return rv
        End Function
    End Structure

    Public Structure QUICKPEEK_COLUMN_DESCRIPTOR
        Public Const Size As Integer = 200
        Public ColumnDescIndicator As String
        Public ColumnNumber As Integer
        Public ColumnStart As Integer
        Public ColumnLength As Integer
        Public ColumnDataType As String
        Public ColumnHeader As String
        Public KeyFlag As String
        Public SequenceFlag As String
        Public ColumnHideFlag As String
        Public ColumnJustification As String
        Public FormalColumnIdentifier As String
        Public RFU As String 'bytes 72-200

        ''' <summary>
        ''' Offsets: indicator at 0, column number at 1-2, start at 3-5, length at 6-7, data type at
        ''' 8, header at 9-58, the four one-character flags at 59-62, formal identifier at 63-70,
        ''' and RFU from 71. Each numeric field falls back to 0 when it does not parse. The header,
        ''' flags and identifier are trimmed.
        ''' </summary>
        Public Shared Function FromString(ByVal theString As String) As QUICKPEEK_COLUMN_DESCRIPTOR
            Dim rv As QUICKPEEK_COLUMN_DESCRIPTOR
            If theString Is Nothing Then
                Return rv
            End If
            If theString.Length < Size Then
                Return rv
            End If

            If theString.Length > Size Then
                theString = theString.Substring(0, Size)
            End If

            ' 1 + 2 + 3 + 2 + 1 + 50 + 1 + 1 + 1 + 1 + 1 + 8 = 71
            ' see layout spec, in quickpeek.sds file
            With rv
                .ColumnDescIndicator = theString.Substring(0, 1)
                Try
                    .ColumnNumber = Integer.Parse(Trim(theString.Substring(1, 2)))
                Catch ex As Exception
                    .ColumnNumber = 0
                End Try
                Try
                    .ColumnStart = Integer.Parse(Trim(theString.Substring(3, 3)))
                Catch ex As Exception
                    .ColumnStart = 0
                End Try
                Try
                    .ColumnLength = Integer.Parse(Trim(theString.Substring(6, 2)))
                Catch ex As Exception
                    .ColumnLength = 0
                End Try
                .ColumnDataType = theString.Substring(8, 1)
                .ColumnHeader = Trim(theString.Substring(9, 50))
                .KeyFlag = Trim(theString.Substring(59, 1))
                .SequenceFlag = Trim(theString.Substring(60, 1))
                .ColumnHideFlag = Trim(theString.Substring(61, 1))
                .ColumnJustification = Trim(theString.Substring(62, 1))
                .FormalColumnIdentifier = Trim(theString.Substring(63, 8))
                .RFU = theString.Substring(71)
            End With
            Return rv
        End Function
    End Structure

    Public Structure QUICKPEEK_DATARECORD
        ''' <summary>
        ''' Size is a shared, settable field rather than a constant. Its current value, common to
        ''' every caller, decides both the minimum length and the cut length in FromString.
        ''' </summary>
        Public Shared Size As Integer
        Public DataRecordIndicator As String
        Public ActualData As String

        Public Shared Function FromString(ByVal theString As String) As QUICKPEEK_DATARECORD
            Dim rv As QUICKPEEK_DATARECORD
            If theString Is Nothing Then
                Return rv
            End If
            If theString.Length < Size Then
                Return rv
            End If
            If theString.Length > Size Then
                theString = theString.Substring(0, Size)
            End If
            With rv
                ' The first character is the indicator; the rest, up to Size - 1 characters, is
                ' the data.
                .DataRecordIndicator = theString.Substring(0, 1)
                .ActualData = theString.Substring(1)
            End With
            Return rv
        End Function
    End Structure

    Partial Public Structure QUICKPEEK_DETAIL
        Public Header As QUICKPEEK_HEADER
        Public ColumnDescriptors() As QUICKPEEK_COLUMN_DESCRIPTOR
        Public DataRecords() As QUICKPEEK_DATARECORD

        ''' <summary>
        ''' Exposed read-only; DisplayQuickPickDetails treats Nothing here as no records found.
        ''' </summary>
        Private mTwoDArrayOfRecords As String(,)
        Public ReadOnly Property TwoDArrayOfRecords() As String(,)
            Get
                Return mTwoDArrayOfRecords
            End Get
        End Property

        ''' <summary>
        ''' Scans rows across the first dimension and compares the trimmed cell in keyColIdx with
        ''' the trimmed key, skipping Nothing cells. The first match wins when keys repeat. Returns
        ''' -1 when the array is Nothing or nothing matches. Example: the key " 42" matches a cell
        ''' holding "42  ".
        ''' </summary>
        Private Shared Function GetRowForKeyEntry(ByVal the2DArray As String(,), _
                                                  ByVal keyColIdx As Integer, _
                                                  ByVal keyColEntry As String _
                                                  ) As Integer
            If the2DArray Is Nothing Then Return -1
            For rowIdx As Integer = LBound(the2DArray, 1) To UBound(the2DArray, 1)
                If the2DArray(rowIdx, keyColIdx) Is Nothing Then Continue For
                If Trim(the2DArray(rowIdx, keyColIdx)) = Trim(keyColEntry) Then
                    Return rowIdx
                End If
            Next
            Return -1
        End Function

    End Structure

    ''' <summary>
    ''' Status "03" parses the cached records, and "04" yields Nothing. _IsProcessing is cleared for
    ''' every message with the matching command and option, so any other status also ends the wait,
    ''' with _QuickPeekDetail still Nothing.
    ''' </summary>
    Private Shared Sub ProcessGetQuickPeekDetails(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Dim strRec() As String = Nothing

        If MH.strCmd <> C_CMD_QP Then Exit Sub
        If MH.strOption <> C_OPTION_DETAILS Then Exit Sub

        Select Case MH.strStatus
            Case "03"
                'handle possible records
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
                RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
                strRec = _SCB.Records
                ' An empty first cached record is treated as no data.
                If strRec(LBound(strRec)) Is Nothing Then
                    _QuickPeekDetail = Nothing
                Else
                    Dim destStr As New QUICKPEEK_DETAIL
                    With destStr
                        _QuickPeekDetail = destStr.FromStringArray(strRec)
                    End With
                End If
            Case "04"
                'handle failures 
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeekDetails
                RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
                _QuickPeekDetail = Nothing
        End Select
        _IsProcessing = False
    End Sub

    Private Shared _QuickPeekResults() As QUICK_PEEK = Nothing

    Private Shared Sub ProcessGetQuickPeeks(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Dim strRec() As String = Nothing

        If MH.strCmd <> C_CMD_QP Then Exit Sub
        If MH.strOption <> C_OPTION_PEEK Then Exit Sub

        Select Case MH.strStatus
            Case "03"
                'handle possible records
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
                RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
                strRec = _SCB.Records
                If strRec(LBound(strRec)) Is Nothing Then
                    ' With no data, or on failure, the result is a one-element array holding a
                    ' default QUICK_PEEK rather than Nothing. That entry's ServerSupportFlag is
                    ' False, so ShouldQPBeDisplayed rejects it.
                    ReDim _QuickPeekResults(0)
                Else
                    Dim idx As Integer = 0
                    Dim securityItemIDX As Integer = 0
                    Dim theRecord As String
                    ' The cached records are split by QUICK_PEEK.Size, and every piece is either a
                    ' quick peek or a SECURITY record.
                    For Each theRecord In SplitRecords(strRec, QUICK_PEEK.Size)
                        ' SECURITY records add no entry. A separate counter attaches the Nth
                        ' SECURITY record to the Nth quick peek, wherever that record appears.
                        ' Example: records A, B, SECURITY, SECURITY give A the first spec and B
                        ' the second.
                        If theRecord.Substring(0, 8) <> "SECURITY" Then
                            ' add a qp, but first grow the array
                            ReDim Preserve _QuickPeekResults(idx)
                            _QuickPeekResults(idx) = QUICK_PEEK.FromString(theRecord)
                            idx += 1
                        Else ' SECURITY
                            _QuickPeekResults(securityItemIDX).SecuritySpec = _
                                QUICK_PEEK_SECURITY_SPEC.FromString(theRecord)
                            securityItemIDX = securityItemIDX + 1
                        End If
                    Next
                End If
            Case "04"
                'handle failures
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
                RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
                ReDim _QuickPeekResults(0)
        End Select
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Detaches the list handler and itself, ignoring errors, then clears the flag. The waiting
    ''' loop then returns whatever the result field holds, which is Nothing because both request
    ''' methods clear it before sending.
    ''' </summary>
    Private Shared Sub HandleTimeOut(ByVal sender As Object)
        Try
            RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
        Catch ex2 As Exception

        End Try
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Key is sent unchanged as the command data with option "01". The receive handler is removed
    ''' by ProcessGetQuickPeeks or HandleTimeOut, so only the timeout handler is removed here. After
    ''' a timeout, or a reply with an unhandled status, the result is Nothing.
    ''' </summary>
    Public Shared Function GetQuickPeeks(ByRef SearchSocket As TELTANORSocketProxy, ByVal Key As String) As QUICK_PEEK()
        Dim strKey As String
        strKey = Key
        _SCB.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _SCB.ResetRecords()
        AddHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetQuickPeeks
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
        _SearchSocket = SearchSocket
        Dim ti As ServerTaskInfo = New ServerTaskInfo("HRE", "HRPPMN", "GENERAL")
        Dim ci As ServerCommandInfo
        ci = New ServerCommandInfo(ti, C_CMD_QP, C_OPTION_PEEK, "00", "N", strKey)
        _QuickPeekResults = Nothing
        _IsProcessing = True
        _SearchSocket.SendCommand(ti, ci)
        Do While _IsProcessing = True
            System.Windows.Forms.Application.DoEvents()
        Loop
        Try
            RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeOut
        Catch ex As Exception
        End Try
        Return _QuickPeekResults
    End Function

    Public Shared Sub DisplayQuickPickDetails(ByVal caller As Object, ByVal quickPeek As QUICK_PEEK, ByVal qpd As QUICKPEEK_DETAIL, ByVal QPName As String, ByVal EmployeeName As String)

        ' A detail without a two-dimensional array is reported in a message box instead of opening
        ' an empty grid.
        If qpd.TwoDArrayOfRecords Is Nothing Then
            MsgBox("No " & QPName & " records found for " & EmployeeName, MsgBoxStyle.Exclamation, QPName & " for " & EmployeeName)
            Return
        End If

        Dim title As String = QPName & " for " & EmployeeName
        Dim gridForm As New frmQuickPeeksGridView(quickPeek, qpd)

        gridForm.DisplayQPDetail(qpd)
        gridForm.Text = title
        ' The grid opens modally, owned by the caller when the caller is a Form. It is disposed
        ' explicitly because a form shown with ShowDialog is not disposed when it closes.
        Dim theForm As System.Windows.Forms.Form = TryCast(caller, System.Windows.Forms.Form)
        If theForm IsNot Nothing Then
            gridForm.ShowDialog(theForm)
        Else
            gridForm.ShowDialog()
        End If
        gridForm.Dispose()

    End Sub

End Class
