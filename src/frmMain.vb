Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' The main window: the menu options as a tree, the program mode, and a status strip. Opening a
''' node starts its screen.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Load copies this starting mode into the combo, so the enum's order must match the combo's
    ''' items.
    ''' </summary>
    Private _ProgMode As Program_Modes = Program_Modes.Inspect

    Public Property ProgMode As Program_Modes
        Get
            Return _ProgMode
        End Get
        Set(ByVal value As Program_Modes)
            _ProgMode = value
            ' The guard skips the combo when it already matches; otherwise its
            ' SelectedIndexChanged handler writes the same value back to _ProgMode.
            If cboMode.SelectedIndex <> CInt(value) Then cboMode.SelectedIndex = CInt(value)
        End Set
    End Property

    Public Sub DisplayStatus(ByVal msg As String)
        lblStatus.Text = If(msg, "")
        ' Refresh repaints the strip at once, so a message shows even during long work such as the
        ' retrieval in LoadOptions.
        stsMain.Refresh()
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Text = TELTANORGlobal.ApplicationFriendlyName & " - " & TELTANORClass.UserDiNo & " " & TELTANORClass.UserDiName
        cboMode.SelectedIndex = CInt(_ProgMode)
        LoadOptions()
    End Sub

    ''' <summary>Fills the tree: headings (record type H) hold the options that follow them.</summary>
    Public Sub LoadOptions()
        ' The tree is cleared first, so calling this again reloads the options without duplicating
        ' them.
        tvwOptions.Nodes.Clear()
        DisplayStatus("Retrieving menu options..")
        ' The options come through the proxy built in StartUp; Nothing leaves the tree empty with
        ' a status message.
        Dim nodes() As LinkNode = LinkNode.RetrieveAll(_MySocketProxy)
        If nodes Is Nothing Then
            DisplayStatus("No menu options were retrieved")
            Return
        End If
        Dim shown As New List(Of LinkNode)
        For Each node As LinkNode In nodes
            If LinkNode.ShouldLinkNodeBeDisplayed(node) Then shown.Add(node)
        Next
        ' Security is resolved only on the nodes that passed the display filter, before their
        ' Enabled state is read below.
        SystemSecurityManager.ResolveLinkNodeSecurity(shown.ToArray())
        Dim heading As LinkNode = Nothing
        For Each node As LinkNode In shown
            node.Text = Trim(node.Description)
            ' Disabled options stay in the tree in grey, and OpenNode refuses to open them.
            If Not node.Enabled Then node.ForeColor = SystemColors.GrayText
            ' Each heading starts a new top-level group, and headings do not nest. The order A,
            ' H1, B, C, H2, D puts A at the root, B and C under H1, and D under H2.
            If node.RecordType = "H" Then
                heading = node
                tvwOptions.Nodes.Add(node)
            ElseIf heading IsNot Nothing Then
                heading.Nodes.Add(node)
            Else
                tvwOptions.Nodes.Add(node)
            End If
        Next
        tvwOptions.ExpandAll()
        ' The first node is selected so that Enter works before any click.
        If tvwOptions.Nodes.Count > 0 Then tvwOptions.SelectedNode = tvwOptions.Nodes(0)
        DisplayStatus("")
    End Sub

    Private Sub cboMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboMode.SelectedIndexChanged
        ' An index of -1, when the combo has no selection, leaves the mode unchanged.
        If cboMode.SelectedIndex >= 0 Then _ProgMode = CType(cboMode.SelectedIndex, Program_Modes)
    End Sub

    Private Sub tvwOptions_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles tvwOptions.NodeMouseDoubleClick
        ' TryCast gives Nothing for a node that is not a LinkNode, and OpenNode ignores Nothing.
        OpenNode(TryCast(e.Node, LinkNode))
    End Sub

    Private Sub tvwOptions_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles tvwOptions.KeyDown
        If e.KeyCode = Keys.Enter Then OpenNode(TryCast(tvwOptions.SelectedNode, LinkNode))
    End Sub

    ''' <summary>Starts the screen of a task node: a report, a master-file form or the import.</summary>
    Public Sub OpenNode(ByVal node As LinkNode)
        ' Headings only group options and open nothing.
        If node Is Nothing OrElse node.RecordType = "H" Then Return
        If Not node.Enabled Then
            DisplayStatus(Trim(node.Description) & " is not available to you")
            Return
        End If
        ' Trimming and upper-casing let " fas040 " match, and MasterFileForm compares against
        ' upper-case names.
        Dim screenId As String = Trim(node.ModuleOrTaskName).ToUpper()
        Dim screen As Form
        ' Any name starting with FAS or FAI is a report. This test comes before IMPORT and the
        ' master files, so such a name never reaches them.
        If screenId.StartsWith("FAS") OrElse screenId.StartsWith("FAI") Then
            screen = ReportForm(node, screenId)
        ElseIf screenId = "IMPORT" Then
            screen = New frmFASImport() With {.MyLinkNode = node}
        Else
            screen = MasterFileForm(node, screenId)
        End If
        If screen Is Nothing Then
            ' An unrecognised task name gives a status message instead of an error.
            DisplayStatus(Trim(node.Description) & " (" & screenId & ") has no screen")
        Else
            screen.Show()
        End If
    End Sub

    ''' <summary>
    ''' The report request (FASnnn, FAInnn) in the default report form, which every screen's Send
    ''' reads.
    ''' </summary>
    Private Function ReportForm(ByVal node As LinkNode, ByVal reportId As String) As Form
        ' A visible report form is closed first, so the new request does not load over the open
        ' screen.
        If My.Forms.frmReport.Visible Then My.Forms.frmReport.Close()
        frmReport.LoadSelection(reportId)
        My.Forms.frmReport.MyLinkNode = node
        ' Set here because Send reads _ReportForm, so it must point at the form that holds this
        ' request.
        EntryPoint._ReportForm = My.Forms.frmReport
        Return My.Forms.frmReport
    End Function

    ''' <summary>The master-file form of a node's task name (e.g. BLDGMF: frmBLDGmf), or Nothing.</summary>
    Private Function MasterFileForm(ByVal node As LinkNode, ByVal formId As String) As Form
        Select Case formId
            Case "ATYPMF" : Return New frmATYPmf(Me, node)
            Case "BLDGMF" : Return New frmBLDGmf(Me, node)
            Case "CATMF" : Return New frmCATmf(Me, node)
            Case "CONCMF" : Return New frmCONCmf(Me, node)
            Case "DISPMF" : Return New frmDISPmf(Me, node)
            Case "DISTMF" : Return New frmDISTmf(Me, node)
            Case "LOCNMF" : Return New frmLOCNmf(Me, node)
            Case "ODOMF" : Return New frmODOmf(Me, node)
            Case "ROOMMF" : Return New frmROOMmf(Me, node)
            ' Nothing makes OpenNode show the "has no screen" status.
            Case Else : Return Nothing
        End Select
    End Function

End Class
