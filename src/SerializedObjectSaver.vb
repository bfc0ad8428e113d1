' Loads and stores a string value on a server, keyed by a caller key and a user name, over a
' shared socket proxy. The caller is blocked while Windows messages are pumped until the reply
' arrives. A load serializes a settings record and sends one command, then ProcessRetrieve
' collects the reply chunks until an end status and trims them to the expected length. A save
' first sends the settings record through InitSocketConnection, then the value in chunks of 8000
' characters, then a closing command, and waits until ProcessCommand or HandleTimeout clears the
' shared _IsSearching flag. Each overload taking userID uses that ID where the others use
' TELTANORClass.UserName.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase

Public Class SerializedObjectSaver
    
    ''' <summary>
    ''' These fields are Shared, so every instance uses one proxy and one set of flags. Each new
    ''' instance replaces the proxy, and only one request can be in flight at a time: a new instance
    ''' waits for the request in flight to end.
    ''' </summary>
    Private Shared _mySocketProxy As TELTANORSocketProxy

    Private Shared _IsSearching As Boolean
    Private Shared _IsProcessing As Boolean
    
    ''' <summary>
    ''' Collects the data chunks of the current load. It stays Nothing until the first chunk
    ''' arrives, so an end reply that comes before any data yields an empty string.
    ''' </summary>
    Private _returnString As String = Nothing
    ''' <summary>
    ''' Expected length of the loaded value, taken from noOfBytes; 0 makes the end reply return an
    ''' empty string whatever arrived.
    ''' </summary>
    Private _returnStringLength As Integer = 0

    Public Sub New(ByRef pSearchSocket As TELTANORSocketProxy)
        ' A load or save that a user action starts while another one waits for its reply waits here
        ' until that one has ended.
        Do While _IsSearching
            Application.DoEvents()
        Loop
        _mySocketProxy = pSearchSocket
        ' Turns caching off and clears stored records before any command, so the next exchange
        ' starts with no stored records.
        _SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SCB.ResetRecords()
    End Sub

    ''' <summary>
    ''' Loads the value stored under theKey for the current user. It returns the text trimmed to
    ''' noOfBytes, an empty string when nothing came or noOfBytes is 0, or Nothing if the server
    ''' sends status 04 before any data.
    ''' </summary>
    Public Function RetrieveSerializedObject(theKey As String, noOfBytes As Integer) As String

        Dim theSettings As New SYSCTL.D_SETTINGS
        _returnString = Nothing
        _returnStringLength = noOfBytes
        Dim tmpStr As String = ""
        _SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SCB.ResetRecords()

        With theSettings
            .UserId = TELTANORClass.UserName
            .KeyUserId = TELTANORClass.UserName
            .KeyAppId = "QFAS"
            .KeyModId = "FASFAI"
            .KeySection = theKey
            .KeyKey = theKey
            .SeAppId = "QFAS"
            .SeModId = "FASFAI"
            .SeSection = theKey
            .SeUserId = TELTANORClass.UserName
            .Value = tmpStr
        End With

        ' Serializes the request in the proxy's server data type; the settings Value is empty
        ' because a load sends only the key fields.
        tmpStr = theSettings.AsString(_mySocketProxy.ServerDataType)

        _mySocketProxy.TaskInfo = New ServerTaskInfo("QFAS", "PROSET", "GENERAL")
        ' Command codes 08 and 01 mark this as a load, as opposed to 08 and 02 used by the saves;
        ' the reply arrives through the callbacks attached below.
        Dim cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "01", "01", "Y", tmpStr)
        cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(tmpStr.Length.ToString(), 4, "0"c, False)
        _IsSearching = True
        ' Handlers are attached before sending so an early reply is not missed. ProcessRetrieve
        ' detaches itself at the end of the reply, so later replies cannot append to _returnString.
        AddHandler _SCB.NotifyProcessCommand, AddressOf ProcessRetrieve
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        _mySocketProxy.SendCommand(cmdInfo)
        ' Pumps Windows messages until ProcessRetrieve sees status "03" or "04" or HandleTimeout
        ' fires, so the UI stays live while waiting. Other UI code can run inside this loop; another
        ' call on this class waits in the constructor until this one ends.
        Do While _IsSearching
            Application.DoEvents()
        Loop
        ' Detached here as well because a timeout ends the loop without ProcessRetrieve removing
        ' itself, and HandleTimeout detaches only ProcessCommand.
        RemoveHandler _SCB.NotifyProcessCommand, AddressOf ProcessRetrieve
        RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Return _returnString
    End Function

    ''' <summary>
    ''' Same as the other overload but keyed by userID; the request is serialized with
    ''' _mySocketProxy's data type and sent through EntryPoint._MySocketProxy.
    ''' </summary>
    Public Function RetrieveSerializedObject(userID As String, theKey As String, noOfBytes As Integer) As String

        Dim theSettings As New SYSCTL.D_SETTINGS
        _returnString = Nothing
        _returnStringLength = noOfBytes
        Dim tmpStr As String = ""
        _SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SCB.ResetRecords()

        With theSettings
            .UserId = userID
            .KeyUserId = userID
            .KeyAppId = "QFAS"
            .KeyModId = "FASFAI"
            .KeySection = theKey
            .KeyKey = theKey
            .SeAppId = "QFAS"
            .SeModId = "FASFAI"
            .SeSection = theKey
            .SeUserId = userID
            .Value = tmpStr
        End With

        tmpStr = theSettings.AsString(_mySocketProxy.ServerDataType)

        EntryPoint._MySocketProxy.TaskInfo = New ServerTaskInfo("QFAS", "PROSET", "GENERAL")
        Dim cmdInfo = New ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "08", "01", "01", "Y", tmpStr)
        cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(tmpStr.Length.ToString(), 4, "0"c, False)
        _IsSearching = True
        AddHandler _SCB.NotifyProcessCommand, AddressOf ProcessRetrieve
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._MySocketProxy.SendCommand(cmdInfo)
        Do While _IsSearching
            Application.DoEvents()
        Loop
        RemoveHandler _SCB.NotifyProcessCommand, AddressOf ProcessRetrieve
        RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Return _returnString
    End Function

    ''' <summary>
    ''' Handles each reply of a load, chosen by the header status; statuses 01 and any unlisted
    ''' status change nothing.
    ''' </summary>
    Private Sub ProcessRetrieve(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Select Case MH.strStatus
            Case "01" 'Begin Transmission
            Case "02" 'Data Transmission
                ' Example: 2 records of 4000 characters append the first 8000 characters of
                ' strInfo; if strInfo is shorter, Substring throws and that chunk is skipped.
                Dim recordLength As Integer = CInt(MH.strNum_Recs) * CInt(MH.strRec_Size)
                Try
                    _returnString &= strInfo.Substring(0, recordLength)
                Catch ex As Exception
                End Try

            Case "03" 'End Transmission
                Try
                    ' Example: noOfBytes 10 with 12 characters received keeps the first 10; with 8
                    ' received, Substring throws and the 8 characters are kept as they are.
                    If (_returnStringLength = 0 Or String.IsNullOrEmpty(_returnString) Or _returnString Is Nothing) Then
                        _returnString = ""
                    Else
                        _returnString = _returnString.Substring(0, _returnStringLength)
                    End If
                Catch ex As Exception

                End Try
                _IsSearching = False
                RemoveHandler _SCB.NotifyProcessCommand, AddressOf ProcessRetrieve
            ' Status 04 ends the wait with no trimming, so whatever was collected, possibly
            ' Nothing, is returned.
            Case "04"
                _IsSearching = False
                RemoveHandler _SCB.NotifyProcessCommand, AddressOf ProcessRetrieve
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Saves theString under theKey: the settings record goes first, then the data chunks, then a
    ''' closing command, all on the shared proxy.
    ''' </summary>
    Public Sub SaveSerializedObject(theKey As String, theString As String)

        InitSocketConnection(theKey)

        Dim theSettings As New SYSCTL.D_SETTINGS
        Dim arrayStringList As String() = SplitStringIntoFixedSizeStringArray(theString, 8000)
        If arrayStringList Is Nothing OrElse arrayStringList.Length < 0 Then
            Exit Sub
        End If

        Dim tmpStr As String = Nothing
        _SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SCB.ResetRecords()

        With theSettings
            .UserId = TELTANORClass.UserName
            .KeyUserId = TELTANORClass.UserName
            .KeyAppId = "QFAS"
            .KeyModId = "FASFAI"
            .KeySection = theKey
            .KeyKey = theKey
            .SeAppId = "QFAS"
            .SeModId = "FASFAI"
            .SeSection = theKey
            .SeUserId = TELTANORClass.UserName
            .Value = theString
        End With

        _mySocketProxy.TaskInfo = New ServerTaskInfo("QFAS", "PROSET", "GENERAL")
        Dim cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "02", "Y", tmpStr)
        ' Chunks are sent back to back without waiting for replies; only the closing command is
        ' waited on.
        For Each arr As String In arrayStringList
            tmpStr = arr
            cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "02", "Y", tmpStr)
            cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(arr.Length.ToString(), 4, "0"c, False)
            _mySocketProxy.SendCommand(cmdInfo)
        Next

        ' The wait starts only after the chunks, with the closing status-03 command;
        ' ProcessCommand or HandleTimeout, attached in InitSocketConnection, clears the flag.
        _IsSearching = True
        tmpStr = ""
        cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "03", "Y", tmpStr)
        cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(tmpStr.Length.ToString(), 4, "0"c, False)
        _mySocketProxy.SendCommand(cmdInfo)
        Do While _IsSearching
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Same as the other overload but keyed by userID, both in the settings record and in
    ''' InitSocketConnection.
    ''' </summary>
    Public Sub SaveSerializedObject(userID As String, theKey As String, theString As String)

        InitSocketConnection(userID, theKey)

        Dim theSettings As New SYSCTL.D_SETTINGS
        Dim arrayStringList As String() = SplitStringIntoFixedSizeStringArray(theString, 8000)
        If arrayStringList Is Nothing OrElse arrayStringList.Length < 0 Then
            Exit Sub
        End If

        Dim tmpStr As String = Nothing
        _SCB.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SCB.ResetRecords()

        With theSettings
            .UserId = userID
            .KeyUserId = userID
            .KeyAppId = "QFAS"
            .KeyModId = "FASFAI"
            .KeySection = theKey
            .KeyKey = theKey
            .SeAppId = "QFAS"
            .SeModId = "FASFAI"
            .SeSection = theKey
            .SeUserId = userID
            .Value = theString
        End With

        _mySocketProxy.TaskInfo = New ServerTaskInfo("QFAS", "PROSET", "GENERAL")
        Dim cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "02", "Y", tmpStr)
        For Each arr As String In arrayStringList
            tmpStr = arr
            cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "02", "Y", tmpStr)
            cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(arr.Length.ToString(), 4, "0"c, False)
            _mySocketProxy.SendCommand(cmdInfo)
        Next

        _IsSearching = True
        tmpStr = ""
        cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "03", "Y", tmpStr)
        cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(tmpStr.Length.ToString(), 4, "0"c, False)
        _mySocketProxy.SendCommand(cmdInfo)
        Do While _IsSearching
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Opens a save by sending the settings record with an empty Value as status 01 of command
    ''' 08/02, and attaches the save handlers before the send so the reply is caught.
    ''' </summary>
    Private Sub InitSocketConnection(theKey As String)

        Dim theSettings As New SYSCTL.D_SETTINGS

        With theSettings
            .UserId = TELTANORClass.UserName
            .KeyUserId = TELTANORClass.UserName
            .KeyAppId = "QFAS"
            .KeyModId = "FASFAI"
            .KeySection = theKey
            .KeyKey = theKey
            .SeAppId = "QFAS"
            .SeModId = "FASFAI"
            .SeSection = theKey
            .SeUserId = TELTANORClass.UserName
            .Value = ""
        End With

        _mySocketProxy.TaskInfo = New ServerTaskInfo("QFAS", "PROSET", "GENERAL")

        AddHandler _SCB.NotifyProcessCommand, AddressOf ProcessCommand
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Dim settingsString As String = theSettings.AsString(_mySocketProxy.ServerDataType)
        Dim cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "01", "Y", settingsString)
        cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(settingsString.Length.ToString(), 4, "0"c, False)
        _mySocketProxy.SendCommand(cmdInfo)
    End Sub

    ''' <summary>
    ''' Counterpart of the method above that puts userID in every user field of the settings record.
    ''' </summary>
    Private Sub InitSocketConnection(userID As String, theKey As String)

        Dim theSettings As New SYSCTL.D_SETTINGS

        With theSettings
            .UserId = userID
            .KeyUserId = userID
            .KeyAppId = "QFAS"
            .KeyModId = "FASFAI"
            .KeySection = theKey
            .KeyKey = theKey
            .SeAppId = "QFAS"
            .SeModId = "FASFAI"
            .SeSection = theKey
            .SeUserId = userID
            .Value = ""
        End With

        _mySocketProxy.TaskInfo = New ServerTaskInfo("QFAS", "PROSET", "GENERAL")

        AddHandler _SCB.NotifyProcessCommand, AddressOf ProcessCommand
        AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Dim settingsString As String = theSettings.AsString(_mySocketProxy.ServerDataType)
        Dim cmdInfo = New ServerCommandInfo(_mySocketProxy.TaskInfo, "08", "02", "01", "Y", settingsString)
        cmdInfo.RecordSize = CoreRoutines.GetFixedLengthString(settingsString.Length.ToString(), 4, "0"c, False)
        _mySocketProxy.SendCommand(cmdInfo)
    End Sub

    ''' <summary>
    ''' Ends a save wait on the first reply it receives, whatever its status. It detaches itself and
    ''' the timeout handler, so it handles only one reply per save.
    ''' </summary>
    Protected Friend Shared Sub ProcessCommand(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        RemoveHandler _SCB.NotifyProcessCommand, AddressOf ProcessCommand
        RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Shared timeout path for both loads and saves. It clears both flags so any waiting loop
    ''' exits, and reports the timeout on the main form. A load then returns whatever _returnString
    ''' holds, untrimmed.
    ''' </summary>
    Private Shared Sub HandleTimeout(ByVal sender As Object)
        RemoveHandler _SCB.NotifyProcessCommand, AddressOf ProcessCommand
        RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = False
        _IsProcessing = False
        _mainForm.DisplayStatus("Server timed out")
    End Sub

End Class
