' Fetches and updates one transaction-control record over a server socket proxy, using a blocking
' request and reply pattern. GetRecords and Update attach handlers to the shared _HRSCB callback
' object, send a command, then spin on DoEvents while busy flags are set. The reply handlers
' (ProcessRecords, UpdateDone) or the failure handlers (HandleTimeout, HandleError) detach those
' handlers and clear the flags, which releases the wait. SearchParms must be set before
' GetRecords, because its ToString forms the request key. The fetched record is read through
' Requested_MTransCtl, and completion is signalled by NotifyGetRecordsDone or NotifyRecordUpdated.
Option Strict On
Option Explicit On

Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Public Class MTransCtl

    Public Structure MTransCtlData
        Public MTransCtl As RETSYS.M_TRANS_CTL
        ''' <summary>
        ''' Structures cannot declare a parameterless constructor, so the unused dummy argument
        ''' gives a way to build the value with its record already created rather than left Nothing.
        ''' </summary>
        Public Sub New(dummy As String)
            MTransCtl = New RETSYS.M_TRANS_CTL("New")
        End Sub
    End Structure

    ''' <summary>
    ''' The numeric values matter: ToString writes them as the two-digit system code at the start of
    ''' the search key.
    ''' </summary>
    Public Enum eRetirementSystem
        STRS = 1
        PERS = 2
    End Enum

    Public Structure MTransCtlSearchParms
        Implements IComparable(Of MTransCtlSearchParms)
        Dim RetirementSystem As eRetirementSystem
        Dim Year As String
        Dim Month As String

        Public Overrides Function ToString() As String
            Dim SB As New System.Text.StringBuilder
            ' CStr on the enum yields its number, so PERS becomes "2", is padded to "002" and is
            ' cut to "02".
            SB.Append(Right$("00" & CStr(RetirementSystem), 2))

            ' A year shorter than four characters is expanded through getFullYear before it is
            ' written into the key.
            If Year.Length < 4 Then Year = CoreRoutines.getFullYear(Year)
            SB.Append(Year)
            ' Month is left-padded to two digits, so "7" becomes "07"; with a four-character year
            ' and the 20 trailing spaces, the key is 28 characters long.
            SB.Append(Right$("00" & Month, 2))
            SB.Append(Space(20))

            ToString = SB.ToString
        End Function

        Public Function CompareTo(other As MTransCtlSearchParms) As Integer Implements IComparable(Of MTransCtlSearchParms).CompareTo
            Return 0
        End Function
    End Structure

    'Object control - construction/destruction
    Private _IsSearching As Boolean = False
    Private _IsUpdating As Boolean = False
    Private _IsAdding As Boolean = False
    ''' <summary>
    ''' Held True while a reply is being handled, so the second wait loop in GetRecords and Update
    ''' does not finish early.
    ''' </summary>
    Private _IsProcessing As Boolean = False
    Private _SearchParms As MTransCtlSearchParms
    Private _MTransCtlData As RETSYS.M_TRANS_CTL
    Private _IsGettingRecords As Boolean = False

    'Action specific events
    Public Event NotifyGetRecordsDone()
    Public Event NotifyRecordUpdated()
    Public Event NotifyRecordAdded()

    'Properties
    Public Property SearchParms As MTransCtlSearchParms
        Get
            Return _SearchParms
        End Get
        Set(value As MTransCtlSearchParms)
            _SearchParms = value
        End Set
    End Property

    Protected Friend ReadOnly Property IsSearching As Boolean
        Get
            Return _IsSearching
        End Get
    End Property

    ''' <summary>
    ''' Holds the record filled by ProcessRecords; it is meaningful once NotifyGetRecordsDone has
    ''' been raised.
    ''' </summary>
    Public ReadOnly Property Requested_MTransCtl As RETSYS.M_TRANS_CTL
        Get
            Return _MTransCtlData
        End Get
    End Property

    ''' <summary>
    ''' Cuts each input string, in order, into chunks of L characters and gathers them in one array.
    ''' The chunk count per string is CInt(Length / L), which rounds to the nearest whole number: a
    ''' 30-character string with L = 10 gives three chunks. Returns Nothing when no chunk is
    ''' produced.
    ''' </summary>
    Private Function SplitRecords(A() As String, L As Integer) As String()
        Dim RC As Integer = 0
        Dim RecsFromThisKey As Integer
        Dim SLSSER() As String = Nothing

        For K1 As Integer = LBound(A) To UBound(A)
            RecsFromThisKey = 1

            For J1 As Integer = 0 To CInt(A(K1).Length / L) - 1
                RC = RC + 1
                ReDim Preserve SLSSER(RC - 1)
                SLSSER(RC - 1) = Mid$(A(K1), RecsFromThisKey, L)
                RecsFromThisKey += L
            Next J1
        Next K1

        SplitRecords = SLSSER
    End Function

    ''' <summary>
    ''' Runs when the server does not answer. It detaches the reply handler for whichever request is
    ''' active and both failure handlers, swallowing any RemoveHandler exception so the flags are
    ''' still cleared. That lets the DoEvents loops in GetRecords and Update exit.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            If _IsGettingRecords Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessRecords
            ElseIf _IsUpdating Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf UpdateDone
            End If
        Catch ex As Exception
        End Try

        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            RemoveHandler _HRSCB.NotifyErrorInfo, AddressOf HandleError
        Catch ex As Exception

        End Try

        _IsSearching = False
        _IsGettingRecords = False
        _IsUpdating = False
        _IsProcessing = False

        _mainForm.DisplayStatus("Server timed out")
    End Sub

    ''' <summary>
    ''' Performs the same cleanup as HandleTimeout and then shows the server's code and text: errnum
    ''' 12 with "bad key" gives "Error 12 returned from server: bad key".
    ''' </summary>
    Private Sub HandleError(ByVal sender As Object, ByRef errnum As Integer, ByVal errdesc As String)
        Try
            If _IsGettingRecords Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessRecords
            ElseIf _IsUpdating Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf UpdateDone
            End If
        Catch ex As Exception
        End Try

        Try
            RemoveHandler _HRSCB.NotifyErrorInfo, AddressOf HandleError
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try

        _IsSearching = False
        _IsUpdating = False
        _IsProcessing = False
        _IsGettingRecords = False
        _mainForm.DisplayStatus("Error " & errnum.ToString & " returned from server: " & errdesc)
    End Sub

    Protected Friend Sub Update(ByRef UpdateHRSocket As TELTANORSocketProxy,
                          mtc As RETSYS.M_TRANS_CTL)
        ' Handlers are attached before SendCommand so that a fast reply is not missed.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf UpdateDone
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        AddHandler _HRSCB.NotifyErrorInfo, AddressOf HandleError

        _IsUpdating = True
        _mainForm.DisplayStatus("Processing MTransCtl Update")

        ' System, year, month and status are concatenated as they stand, with no padding, followed
        ' by 20 spaces.
        Dim CmdData As String = mtc.MtcRetSystem &
                                mtc.MtcRepYear &
                                mtc.MtcRepMonth &
                                mtc.MtcStatus &
                                Space(20)
        UpdateHRSocket.SendCommand(New ServerCommandInfo(UpdateHRSocket.TaskInfo, "07", "01", "00", "Y", CmdData))

        ' Blocks while pumping messages until UpdateDone, HandleTimeout or HandleError clears the
        ' flags.
        While _IsUpdating : System.Windows.Forms.Application.DoEvents() : End While
        While _IsProcessing : System.Windows.Forms.Application.DoEvents() : End While
    End Sub

    Private Sub UpdateDone(ByVal sender As Object,
                           ByRef MH As TELTANORSocketProxy.MessageHeaderNET,
                           ByVal strInfo As String,
                           ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' Detaching all three handlers first means only this one reply is handled.
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf UpdateDone
        RemoveHandler _HRSCB.NotifyErrorInfo, AddressOf HandleError
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Discover the reason for the event; either an end-user abort or the end of the data stream
        'has been encountered.
        Select Case MH.strStatus
            Case "03"         'EOD; return to the caller
                _IsProcessing = True
                _IsUpdating = False
                TELTANORGlobal.CloseProgress()
                _IsProcessing = False
                RaiseEvent NotifyRecordUpdated()

            Case "04"       'User abort; return to the caller
                _IsProcessing = True
                _IsUpdating = False
                _mainForm.DisplayStatus("")
                TELTANORGlobal.CloseProgress()
                _IsProcessing = False
                RaiseEvent NotifyRecordUpdated()

            ' Each branch clears _IsUpdating, closes the progress display and raises
            ' NotifyRecordUpdated. Here the modal box holds the event back until the user
            ' dismisses it.
            Case "05", "06"          'update or delete failed
                _IsProcessing = True
                _IsUpdating = False
                MsgBox("Problem encountered with record update." & vbCrLf &
                       "The server returned the following message: " & strInfo,
                        MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly,
                         TELTANORGlobal.ApplicationFriendlyName & " - Operation Failed")
                TELTANORGlobal.CloseProgress()
                _IsProcessing = False
                RaiseEvent NotifyRecordUpdated()

            Case Else
                _IsProcessing = True
                _IsUpdating = False
                TELTANORGlobal.CloseProgress()
                _IsProcessing = False
                RaiseEvent NotifyRecordUpdated()
        End Select
    End Sub

    Protected Friend Sub GetRecords(ByRef HRSocket As TELTANORSocketProxy)
        ' Caching mode and ResetRecords come before the send so that _HRSCB.Records holds only
        ' this reply.
        _HRSCB.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessRecords
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        AddHandler _HRSCB.NotifyErrorInfo, AddressOf HandleError

        ' Starting from a new empty record means a reply with no data, a timeout or an error
        ' leaves Requested_MTransCtl empty rather than holding an earlier result.
        _MTransCtlData = New RETSYS.M_TRANS_CTL

        _IsGettingRecords = True

        With HRSocket
            .TaskInfo = New ServerTaskInfo("HRE", "HRCART", "GENERAL")
            .SendCommand(New ServerCommandInfo(HRSocket.TaskInfo,
                                              "03", "04", "00", "N", SearchParms.ToString))
            ' HandleTimeout and HandleError also clear these flags, so NotifyGetRecordsDone is
            ' raised after failures as well as after a reply.
            While _IsGettingRecords : System.Windows.Forms.Application.DoEvents() : End While
            While _IsProcessing : System.Windows.Forms.Application.DoEvents() : End While
        End With

        RaiseEvent NotifyGetRecordsDone()

    End Sub

    Protected Friend Sub ProcessRecords(ByVal sender As Object,
                                        ByRef MH As TELTANORSocketProxy.MessageHeaderNET,
                                        ByVal strInfo As String,
                                        ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessRecords
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        RemoveHandler _HRSCB.NotifyErrorInfo, AddressOf HandleError

        ' Set before _IsGettingRecords is cleared, so the wait in GetRecords passes straight to
        ' its second loop and stays there until parsing ends.
        _IsProcessing = True
        _IsGettingRecords = False

        Dim records() As String
        records = _HRSCB.Records
        ' An empty first slot means the server returned no record, and _MTransCtlData stays the
        ' empty one created in GetRecords.
        If records(LBound(records)) Is Nothing Then
            TELTANORGlobal.CloseProgress()
            _IsProcessing = False

        Else
            'Capture the record from the information returned
            _MTransCtlData = _MTransCtlData.FromString(records(0), _MySocketProxy.ServerDataType)

            _IsProcessing = False
        End If
    End Sub
End Class
