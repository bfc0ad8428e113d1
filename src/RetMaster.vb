' Fetches and updates D_RET_MASTER records through a socket proxy, blocking the caller in DoEvents
' loops until socket callbacks clear busy flags. GetRecords hooks ProcessRecords, HandleTimeout
' and HandleError onto the shared _SCB events and sends the search key from SearchParms.ToString.
' ProcessRecords then cuts the cached reply into fixed-size record strings in _RetMasterData.
' Update follows the same pattern with UpdateDone. Whichever handler fires unhooks itself and its
' partners and clears the flags, so exactly one reply, timeout or error ends a request.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports System.Text
Imports TELTANORSystem.Databases.RETSYS
Public Class RetMaster
    ''' <summary>
    ''' These busy flags are polled by the wait loops in GetRecords and Update. A handler must clear
    ''' them, or the caller stays stuck in its loop.
    ''' </summary>
    Private _IsSearching As Boolean
    Private _IsUpdating As Boolean
    Private _IsAdding As Boolean
    Private _IsProcessing As Boolean
    Private _SearchParms As RetMasterSearchParms
    ''' <summary>
    ''' Holds one fixed-width record string per entry. Each GetRecords call replaces it with a new
    ''' Collection.
    ''' </summary>
    Private _RetMasterData As Collection
    Private _IsGettingRecords As Boolean

#Region "Public Events"
    Public Event NotifyGetRecordsDone()
    Public Event NotifyRecordUpdated()
    Public Event NotifyRecordAdded()
#End Region

    Public Structure RetMasterSearchParms
        Implements IComparable(Of RetMasterSearchParms)

        Public District As String
        Public SSN As String
        Public Status As String

        ''' <summary>
        ''' Builds a 34-character key: district left-padded with zeros to 3, SSN padded or cut to 9,
        ''' status to 2, then 20 spaces. For example, District "7", SSN "123", Status "A" gives
        ''' "007" + "123      " + "A " + 20 spaces. A district of "1234" keeps only "234".
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sbText As New StringBuilder
            sbText.Append(Right("000" + District, 3))
            sbText.Append(Microsoft.VisualBasic.Left(SSN & Space(9), 9))
            sbText.Append(Microsoft.VisualBasic.Left(Status & Space(2), 2))
            sbText.Append(Space(20))
            ToString = sbText.ToString
        End Function

        Public Function CompareTo(ByVal other As RetMasterSearchParms) As Integer Implements System.IComparable(Of RetMasterSearchParms).CompareTo
            Return 0
        End Function
    End Structure

    Public Structure RetMasterData
        Public RetMaster As D_RET_MASTER
        Sub New(dummy As String)
            RetMaster = New D_RET_MASTER("New")
        End Sub

    End Structure

    Public Property SearchParms As RetMasterSearchParms
        Set(value As RetMasterSearchParms)
            _SearchParms = value
        End Set
        Get
            Return _SearchParms
        End Get
    End Property

    Protected Friend ReadOnly Property IsSearching As Boolean
        Get
            Return _IsSearching
        End Get
    End Property

    Public ReadOnly Property Requested_RetMaster As Collection
        Get
            Return _RetMasterData
        End Get
    End Property

#Region "Private Functions"
    ''' <summary>
    ''' Cuts each input string into pieces of length L and appends them in order. The loop bound
    ''' Length / L is a Double rounded to Integer. A 25-character string with L 10 gives CInt(1.5) =
    ''' 2, so three pieces, the last 5 characters long. A 15-character string gives CInt(0.5) = 0,
    ''' so one piece. With no pieces at all, it returns Nothing.
    ''' </summary>
    Private Function SplitRecords(ByVal A() As String, ByVal L As Integer) As String()
        Dim SplitData() As String = Nothing
        Dim I As Integer
        Dim K As Integer
        Dim Z As Integer
        Dim distinctValue As Integer
        Dim temparray() As String
        Dim temp As String

        Erase temparray
        distinctValue = 0
        For I = LBound(A) To UBound(A)
            Z = 1
            For K = 0 To (A(I).Length / L) - 1
                distinctValue += 1
                ReDim Preserve SplitData(distinctValue - 1)
                temp = Mid(A(I), Z, L)
                SplitData(distinctValue - 1) = Mid(A(I), Z, L)
                Z = Z + L
            Next
        Next
        Return SplitData
    End Function

    ''' <summary>
    ''' Unhooks the receive handler for whichever request is active, then the timeout and error
    ''' handlers. The Try blocks swallow any RemoveHandler failure. Clearing every flag releases the
    ''' caller's wait loops. Only the update path closes the progress display here, because
    ''' GetRecords closes it itself after its loops.
    ''' </summary>
    Private Sub HandleTimeout(sender As Object)
        Try
            If _IsGettingRecords Then
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessRecords
            ElseIf _IsUpdating Then
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf UpdateDone
                CloseProgress()
            End If
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
            RemoveHandler _SCB.NotifyErrorInfo, AddressOf HandleError
        Catch ex As Exception

        End Try
        _IsSearching = False
        _IsGettingRecords = False
        _IsUpdating = False
        _IsProcessing = False
        _mainForm.DisplayStatus("RetMaster.HandleTimeout: Server timed out")
    End Sub

    ''' <summary>
    ''' Does the same cleanup as HandleTimeout, but reports the server's error number and
    ''' description instead.
    ''' </summary>
    Private Sub HandleError(sender As Object, ByRef errnum As Integer, errdesc As String)
        Try
            If _IsGettingRecords Then
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessRecords
            ElseIf _IsUpdating Then
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf UpdateDone
                CloseProgress()
            End If
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _SCB.NotifyErrorInfo, AddressOf HandleError
            RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try
        _IsSearching = False
        _IsUpdating = False
        _IsProcessing = False
        _IsGettingRecords = False
        _mainForm.DisplayStatus("Error " & errnum.ToString & " returned from server: " & errdesc)
    End Sub
#End Region

#Region "Protected Friend Methods"
    ''' <summary>
    ''' Sends the district, SSN, 20 spaces, then the record text padded or cut to RecSize. With
    ''' RecSize 100 and 80 characters of record text, 20 spaces are added. Handlers are attached
    ''' before sending so the reply cannot arrive unhandled.
    ''' </summary>
    Protected Friend Sub Update(ByRef UpdateSocket As TELTANORSocketProxy, dist As String, ssn As String, retmstr As D_RET_MASTER)
        Dim i As Integer
        Dim sendData As String
        Dim RecSize As Integer

        RecSize = D_RET_MASTER.GetSize(_MySocketProxy.ServerDataType)
        AddHandler _SCB.NotifyReceiveComplete, AddressOf UpdateDone
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        AddHandler _SCB.NotifyErrorInfo, AddressOf HandleError
        _IsUpdating = True
        _mainForm.DisplayStatus("Processing Update")
        ShowProgress(ApplicationFriendlyName, "Processing Update", 1, True, False, 0)
        sendData = dist & ssn & Space(20)
        sendData = sendData & Left(retmstr.AsString(_MySocketProxy.ServerDataType) & Space(RecSize), RecSize)
        UpdateSocket.SendCommand(New ServerCommandInfo(UpdateSocket.TaskInfo, "04", "01", "00", "Y", sendData))
        ' DoEvents keeps messages pumping so the socket callbacks can run and clear the flags.
        ' Other UI events can also re-enter during this wait.
        Do While _IsUpdating
            System.Windows.Forms.Application.DoEvents()
        Loop
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Server status "04", "05" or "06" counts as a failed update and is shown in a message box;
    ''' any other status is success. Both paths clear the flags, close progress and raise
    ''' NotifyRecordUpdated.
    ''' </summary>
    Private Sub UpdateDone(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        RemoveHandler _SCB.NotifyReceiveComplete, AddressOf UpdateDone
        RemoveHandler _SCB.NotifyErrorInfo, AddressOf HandleError
        RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Select Case MH.strStatus
            Case "04", "05", "06"
                MsgBox("Problem encountered with record update." & vbNewLine & _
                       "The server returned the following message: " & strInfo, MsgBoxStyle.OkOnly + vbExclamation, ApplicationFriendlyName & " - Operation Failed")
                _mainForm.DisplayStatus("")
                CloseProgress()
                _IsUpdating = False
                _IsProcessing = False
                RaiseEvent NotifyRecordUpdated()
            Case Else
                _IsProcessing = True
                _IsUpdating = False
                _mainForm.DisplayStatus("")
                CloseProgress()
                _IsProcessing = False
                RaiseEvent NotifyRecordUpdated()
        End Select
    End Sub

    ''' <summary>
    ''' Switches _SCB to record caching and resets it before sending, so Records holds only this
    ''' reply. If the SSN is non-blank and not numeric, nothing is sent. NotifyGetRecordsDone is
    ''' still raised, with an empty collection.
    ''' </summary>
    Protected Friend Sub GetRecords(ByRef GetSocket As TELTANORSocketProxy)
        _SCB.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        _SCB.ResetRecords()
        _RetMasterData = New Collection

        If Trim(SearchParms.SSN) <> "" AndAlso Not IsNumeric(SearchParms.SSN) Then
            _IsGettingRecords = False
            _IsProcessing = False
        Else
            ' Removing each handler before adding it keeps it attached only once, even if an
            ' earlier request left it hooked.
            RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessRecords
            RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
            RemoveHandler _SCB.NotifyErrorInfo, AddressOf HandleError
            AddHandler _SCB.NotifyReceiveComplete, AddressOf ProcessRecords
            AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
            AddHandler _SCB.NotifyErrorInfo, AddressOf HandleError

            _IsGettingRecords = True
            _IsProcessing = False
            GetSocket.TaskInfo = New ServerTaskInfo("HRE", "HRCART", "GENERAL")
            GetSocket.SendCommand(New ServerCommandInfo(GetSocket.TaskInfo, "03", "01", "00", _
                "N", SearchParms.ToString))

            ' The first loop ends when a reply, timeout or error arrives. The second loop waits
            ' while ProcessRecords is filling the collection.
            Do While _IsGettingRecords
                System.Windows.Forms.Application.DoEvents()
            Loop

            Do While _IsProcessing
                System.Windows.Forms.Application.DoEvents()
            Loop
        End If

        ' Raised after both loops whether the search succeeded, timed out, failed or was skipped.
        RaiseEvent NotifyGetRecordsDone()
        CloseProgress()
    End Sub

    Protected Friend Sub ProcessRecords(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessRecords
        RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        RemoveHandler _SCB.NotifyErrorInfo, AddressOf HandleError

        ' _IsProcessing is set before _IsGettingRecords is cleared, so GetRecords' second loop is
        ' guaranteed to wait for the collection to be filled.
        _IsProcessing = True
        _IsGettingRecords = False
        Dim AllRecords() As String = _SCB.Records
        ' An empty reply leaves the collection empty and only shows "No records found".
        If AllRecords(LBound(AllRecords)) Is Nothing Then
            ShowProgress(ApplicationFriendlyName, "No records found", 56, True, False, 0)
            _IsProcessing = False
            Exit Sub
        End If
        ' Each cached chunk is cut into strings of exactly one D_RET_MASTER record size for the
        ' server's data type.
        Dim Records() As String = modGlobal.SplitRecords(AllRecords, D_RET_MASTER.GetSize(_MySocketProxy.ServerDataType))

        _RetMasterData.Clear()
        For i As Integer = LBound(Records) To UBound(Records)
            System.Windows.Forms.Application.DoEvents()
            _RetMasterData.Add(Records(i))
        Next i
        _IsProcessing = False
    End Sub
#End Region

    ''' <summary>
    ''' All flags start false, so the first request does not wait on stale state.
    ''' </summary>
    Public Sub New()
        _IsSearching = False
        _IsUpdating = False
        _IsAdding = False
        _IsProcessing = False
        _IsGettingRecords = False
    End Sub

End Class
