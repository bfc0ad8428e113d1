' Models one entry as a tree node built from a fixed-width 160-character server record, and
' fetches the full set of entries from the server. RetrieveAll sends a request, then pumps the
' message loop until ProcessLinkNodeRetrieval or HandleTimeout clears the shared flags. The
' receive handler slices the cached record buffers with SplitRecords and turns each slice into a
' node through FromString. The property setters pass text fields through GetFixedLengthString at
' the same widths FromString slices, and the Module/Task helpers classify nodes by their
' one-character flag.
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

<Serializable()>
Public Class LinkNode
    Inherits TreeNode
    ''' <summary>
    ''' Width of one record: FromString rejects any other length, and SplitRecords cuts the cached
    ''' buffers into slices of this size.
    ''' </summary>
    Friend Shared ReadOnly BUFFER_LENGTH As Integer = 160
    ''' <summary>
    ''' Shared by every call of RetrieveAll and both handlers; it is True from the send until a
    ''' reply or a timeout arrives.
    ''' </summary>
    Private Shared _IsSearching As Boolean
    ''' <summary>
    ''' True while the received records are being turned into nodes, so RetrieveAll waits for the
    ''' finished array.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    ''' <summary>
    ''' Result of the latest retrieval; it stays Nothing after a timeout or when no usable record
    ''' arrived.
    ''' </summary>
    Private Shared _SearchResults() As LinkNode

    Private _SecurityFlag As String 'Len 1
    Private _enabled As Boolean = True
    Private _writable As Boolean = True
    Private _RecordType As String 'Len 1
    Private _OptionID As String 'Len 4
    Private _Description As String 'Len 50
    Private _Version As String 'Len 2
    Private _Category_1 As String 'Len 4
    Private _Category_2 As String 'Len 4
    Private _Category_3 As String 'Len 4
    ''' <summary>
    ''' FromString does not fill this field; the eight characters at offset 70 are skipped.
    ''' </summary>
    Private _Category_RFU As String 'Len 8
    Private _ModuleOrTaskFlag As String 'Len 1
    Private _ModuleOrTaskName As String 'Len 10
    Private _Description2 As String 'Len 50
    Private _TitleBarDescription As String
    Private _HotKey As KeyCombination = Nothing
    Private _ChildQuickPeeks As QuickPeekManager.QUICK_PEEK() = Nothing
    Private _UserAssociatedQuickPeeks As QuickPeekManager.QUICK_PEEK() = Nothing
    Private _RequiresLogging As Boolean = True

    Public Property Enabled As Boolean
        Get
            Return _enabled
        End Get
        Set(ByVal value As Boolean)
            _enabled = value
        End Set
    End Property

    Public Property ModuleOrTaskFlag As String
        Get
            Return _ModuleOrTaskFlag
        End Get
        Set(value As String)
            _ModuleOrTaskFlag = value
        End Set
    End Property

    Public Property ModuleOrTaskName As String
        Get
            Return _ModuleOrTaskName
        End Get
        Set(value As String)
            _ModuleOrTaskName = value
        End Set
    End Property

    Public Property TitleBarDescription As String
        Get
            Return _TitleBarDescription
        End Get
        Set(value As String)
            _TitleBarDescription = value
        End Set
    End Property

    Public Property UserAssociatedQuickPeeks As QuickPeekManager.QUICK_PEEK()
        Get
            Return _UserAssociatedQuickPeeks

        End Get
        Set(value As QuickPeekManager.QUICK_PEEK())
            _UserAssociatedQuickPeeks = value

        End Set
    End Property

    Public Property ChildQuickPeeks As QuickPeekManager.QUICK_PEEK()
        Get
            Return _ChildQuickPeeks


        End Get
        Set(value As QuickPeekManager.QUICK_PEEK())
            _ChildQuickPeeks = value


        End Set
    End Property

    Public Property HotKey As KeyCombination
        Get
            Return _HotKey
        End Get
        Set(value As KeyCombination)
            _HotKey = value
        End Set
    End Property

    Public Property SecurityFlag As String
        Get
            Return _SecurityFlag
        End Get
        Set(value As String)
            ' Stored through GetFixedLengthString at width 1, the width of the record field; the
            ' other fixed-width setters follow this pattern with their own widths.
            _SecurityFlag = GetFixedLengthString(value, 1, " "c, True)
        End Set
    End Property

    Public Property Category_RFU As String
        Get
            Return _Category_RFU
        End Get
        Set(value As String)
            _Category_RFU = GetFixedLengthString(value, 8, " "c, True)
        End Set
    End Property

    Public Property Category_3 As String
        Get
            Return _Category_3
        End Get
        Set(value As String)
            _Category_3 = GetFixedLengthString(value, 4, " "c, True)
        End Set
    End Property

    Public Property Category_2 As String
        Get
            Return _Category_2
        End Get
        Set(value As String)
            _Category_2 = GetFixedLengthString(value, 4, " "c, True)
        End Set
    End Property

    Public Property Category_1 As String
        Get
            Return _Category_1
        End Get
        Set(value As String)
            _Category_1 = GetFixedLengthString(value, 4, " "c, True)
        End Set
    End Property

    Public Property Version As String
        Get
            Return _Version
        End Get
        Set(value As String)
            _Version = GetFixedLengthString(value, 2, " "c, True)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal Value As String)
            _Description = GetFixedLengthString(Value, 50, " "c, True)
            ' The padded value is kept in _Description, while the node's visible Text and its Name
            ' get the trimmed form, so "Orders" followed by 44 spaces shows as "Orders".
            Text = Trim(_Description)
            Me.Name = Trim(_Description)
        End Set
    End Property

    Public Property Description2 As String
        Get
            Return _Description2
        End Get
        Set(ByVal Value As String)
            _Description2 = GetFixedLengthString(Value, 50, " "c, True)
        End Set
    End Property

    Public Property OptionID As String
        Get
            Return _OptionID
        End Get
        Set(value As String)
            _OptionID = GetFixedLengthString(value, 4, " "c, True)
        End Set
    End Property


    Public Property RecordType As String
        Get
            Return _RecordType
        End Get
        Set(value As String)
            _RecordType = GetFixedLengthString(value, 1, " "c, True)
        End Set
    End Property

    ''' <summary>
    ''' Returns False for a trimmed security flag of "X"; otherwise a node is shown only when its
    ''' option ID holds at least one non-blank character, so an ID of four spaces hides it.
    ''' </summary>
    Public Shared Function ShouldLinkNodeBeDisplayed(ByVal theLN As LinkNode) As Boolean
        If Trim(theLN.SecurityFlag) = "X" Then
            Return False
        Else
            Return Trim(theLN.OptionID).Length > 0
        End If
    End Function

    ''' <summary>
    ''' Slices a record by fixed offsets: type at 0, option ID at 1-4, description at 6-55, version
    ''' at 56-57, categories at 58-69, module/task flag at 78, its name at 79-88 and the second
    ''' description at 90-139; offsets 5, 70-77, 89 and 140-159 are not read.
    ''' </summary>
    Public Shared Function FromString(ByVal buffer As String) As LinkNode
        Dim _ln As LinkNode

        ' Any length other than 160 raises InvalidCastException before a node is created.
        If buffer.Length <> BUFFER_LENGTH Then
            Throw New InvalidCastException(String.Format("The buffer length should be exactly {0}", BUFFER_LENGTH))
        End If

        _ln = New LinkNode
        _ln.RecordType = (buffer.Substring(0, 1))
        _ln.OptionID = (buffer.Substring(1, 4))
        _ln.Description = (buffer.Substring(6, 50))
        _ln.Version = (buffer.Substring(56, 2))
        _ln.Category_1 = (buffer.Substring(58, 4))
        _ln.Category_2 = (buffer.Substring(62, 4))
        _ln.Category_3 = (buffer.Substring(66, 4))
        _ln.ModuleOrTaskFlag = (buffer.Substring(78, 1))
        _ln.ModuleOrTaskName = (buffer.Substring(79, 10))
        _ln.Description2 = (buffer.Substring(90, 50))

        Return _ln
    End Function

    ''' <summary>
    ''' Blocks the caller, while still pumping window messages, until the reply has been processed
    ''' or the server times out; returns Nothing in those failure cases, otherwise an array with one
    ''' node per kept record.
    ''' </summary>
    Protected Friend Shared Function RetrieveAll(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy) As LinkNode()
        Dim temp As String = " "

        ' Records are cached and cleared before the request so ProcessLinkNodeRetrieval reads only
        ' this reply.
        EntryPoint._SCB.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._SCB.ResetRecords()
        ' Handlers are attached before SendCommand so a reply that arrives quickly is not missed;
        ' each handler detaches both of them.
        AddHandler EntryPoint._SCB.NotifyReceiveComplete, AddressOf ProcessLinkNodeRetrieval
        AddHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = True
        ' Clearing the old result keeps a previous retrieval's array from being returned after a
        ' timeout.
        _SearchResults = Nothing
        Dim taskInfo = New ServerTaskInfo("FA01", "FAIINIT", "GENERAL")
        SearchSocket.SendCommand(taskInfo, New ServerCommandInfo(taskInfo, "10", "01", "00", "N", temp))

        ' Application.DoEvents lets the socket callbacks and the UI run while this loop spins; the
        ' second loop covers the gap between the receive handler clearing _IsSearching and
        ' finishing the array.
        While _IsSearching
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()
        End While

        Return _SearchResults
    End Function

    Private Shared Sub HandleTimeout(sender As Object)
        Try
            RemoveHandler EntryPoint._SCB.NotifyReceiveComplete, AddressOf ProcessLinkNodeRetrieval
        Catch ex As Exception
        End Try
        Try
            RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        ' Clearing both flags releases RetrieveAll's wait loops; _SearchResults stays Nothing, and
        ' that is what the caller receives.
        _IsSearching = False
        _IsProcessing = False

        EntryPoint._mainForm.DisplayStatus("Server timed out")
    End Sub

    ''' <summary>
    ''' Receive callback for RetrieveAll: it detaches itself and the timeout handler so later
    ''' notifications do not run it again, then converts the cached record buffers into nodes in
    ''' _SearchResults.
    ''' </summary>
    Protected Friend Shared Sub ProcessLinkNodeRetrieval(ByVal sender As Object,
            ByRef MH As MessageHeaderNET,
            ByVal strInfo As String,
            ByVal ServerReqStatus As ServerRequestStatus)
        Dim RecordBuffers() As String
        Dim splitBuffers() As String

        RemoveHandler EntryPoint._SCB.NotifyReceiveComplete, AddressOf ProcessLinkNodeRetrieval
        RemoveHandler EntryPoint._SCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' _IsProcessing is raised before _IsSearching drops; in the other order RetrieveAll could
        ' pass both loops and return before the array is built.
        _IsProcessing = True
        _IsSearching = False
        RecordBuffers = EntryPoint._SCB.Records
        ' An empty first buffer means no data, and the method returns with _SearchResults still
        ' Nothing.
        If (RecordBuffers(LBound(RecordBuffers))) Is Nothing Then
            _IsProcessing = False
            Return
        End If

        splitBuffers = SplitRecords(RecordBuffers, BUFFER_LENGTH)
        If splitBuffers Is Nothing Then
            _IsProcessing = False
            Return
        End If

        '-- Build the array taking into consideration EVERY entry is an object
        ReDim _SearchResults(0)
        ' SplitRecords returns a zero-based array, so index i matches the result slot and the
        ' result holds one node per kept slice; for example, three slices give indices 0 to 2.
        For i As Integer = LBound(splitBuffers) To UBound(splitBuffers)
            ReDim Preserve _SearchResults(i)
            _SearchResults(i) = FromString(splitBuffers(i))
        Next i

        _IsProcessing = False

        Return
    End Sub

    ''' <summary>
    ''' Cuts each buffer into RecordLen-sized slices and keeps only those whose first character, the
    ''' record type, is neither a space nor "0"; returns Nothing when no slice is kept. The slice
    ''' count per buffer is CInt(Length / RecordLen), so a 320-character buffer yields slices
    ''' starting at positions 1 and 161.
    ''' </summary>
    Private Shared Function SplitRecords(ByVal RecordBuffers() As String, ByVal RecordLen As Integer) As String()
        Dim count As Integer = 0
        Dim buffers() As String = Nothing
        Dim i, position As Integer

        For i = LBound(RecordBuffers) To UBound(RecordBuffers)
            ' Mid is one-based, so each buffer's first record starts at position 1.
            position = 1
            For j As Integer = 0 To CInt(RecordBuffers(i).Length / RecordLen) - 1
                If Mid(RecordBuffers(i), position, 1) <> " " AndAlso Mid(RecordBuffers(i), position, 1) <> "0" Then
                    count += 1
                    ' The result grows by one element per kept slice, so its upper bound is always
                    ' count - 1.
                    ReDim Preserve buffers(count - 1)
                    buffers(count - 1) = Mid(RecordBuffers(i), position, RecordLen)
                End If
                position += RecordLen
            Next j
        Next i

        Return buffers
    End Function


    ''' <summary>
    ''' Returns False for Nothing; otherwise it returns True only when the flag is exactly "M", so a
    ''' blank flag or "T" is not a module.
    ''' </summary>
    Public Shared Function IsModule(ByVal LN As LinkNode) As Boolean
        If LN Is Nothing Then
            Return False
        Else
            Return LN.ModuleOrTaskFlag = "M"
        End If
    End Function

    ''' <summary>
    ''' Same Nothing guard as IsModule, but matching the flag "T".
    ''' </summary>
    Public Shared Function IsTask(ByVal LN As LinkNode) As Boolean
        If LN Is Nothing Then
            Return False
        Else
            Return LN.ModuleOrTaskFlag = "T"
        End If
    End Function

    Public Shared Function IsModuleOrTask(ByVal LN As LinkNode) As Boolean
        ' Calls the instance methods on LN, and Or evaluates both checks rather than stopping at
        ' the first True.
        Return LN.IsModule() Or LN.IsTask()
    End Function

    ''' <summary>
    ''' The base TreeNode clone does not know these fields, so each one is copied by hand; the
    ''' quick-peek arrays and the hot key are assigned by reference, so the original and the clone
    ''' share them.
    ''' </summary>
    Public Overrides Function Clone() As Object
        Dim ln As LinkNode = CType(MyBase.Clone(), LinkNode)
        ln._SecurityFlag = _SecurityFlag
        ln._enabled = _enabled
        ln._writable = _writable
        ln._RecordType = _RecordType
        ln._OptionID = _OptionID
        ln._Description = _Description
        ln._Version = _Version
        ln._Category_1 = _Category_1
        ln._Category_2 = _Category_2
        ln._Category_3 = _Category_3
        ln._Category_RFU = _Category_RFU
        ln._ModuleOrTaskFlag = _ModuleOrTaskFlag
        ln._ModuleOrTaskName = _ModuleOrTaskName
        ln._Description2 = _Description2
        ln._TitleBarDescription = _TitleBarDescription
        ln._HotKey = _HotKey
        ln._ChildQuickPeeks = _ChildQuickPeeks
        ln._UserAssociatedQuickPeeks = _UserAssociatedQuickPeeks
        ln._RequiresLogging = _RequiresLogging
        Return ln
    End Function

    Public Overrides Function ToString() As String
        ' Returns the padded 50-character description, unlike Text, which holds the trimmed form.
        Return Description
    End Function

    ''' <summary>
    ''' Same comparison as the shared IsModule, made on this node's own flag.
    ''' </summary>
    Public Function IsModule() As Boolean

        Return ModuleOrTaskFlag = "M"

    End Function

    Public Function IsTask() As Boolean

        Return ModuleOrTaskFlag = "T"

    End Function

    Public Function IsModuleOrTask() As Boolean

        ' True when the flag is "M" or "T"; any other flag, including a space read by FromString,
        ' gives False.
        Return IsModule() Or IsTask()

    End Function

    Public Property Writable As Boolean
        Get
            Return _writable
        End Get
        Set(ByVal value As Boolean)
            _writable = value
        End Set
    End Property

End Class
