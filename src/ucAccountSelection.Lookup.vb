' Lets the user pick general-ledger accounts through an external lookup screen, and zero-pads
' typed range values. A lookup button stores its slot in LookupNumber and calls
' LaunchAccountLookup. That method loads the session values into GLLookupWrapper's shared
' properties, shows the lookup, and starts BackgroundWorker1. The worker polls AccountReturned and
' hands the result back to the UI thread through BeginInvoke, where UpdateClipText writes it into
' the qacct control chosen by LookupNumber. Because LookupNumber is read only when the result
' arrives, it must be set before the launch. Range boxes pad their text on Leave, and account
' controls widen themselves and their group box to fit their formatted text.
Imports QSSSystem.QSSNetBase
Imports QSSSystem.ConstantsAndStructures
Partial Public Class ucAccountSelection
    Inherits System.Windows.Forms.UserControl

#Region "Account Lookup"

    ''' <summary>
    ''' Sets slot "10" before launching, so the returned account is later written into qacct10.
    ''' </summary>
    Private Sub btnLookup10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLookup10.Click
        LookupNumber = "10" : LaunchAccountLookup()
    End Sub

    ''' <summary>
    ''' Loads the division, year, site and session into the wrapper's shared state, then calls
    ''' InitLookup. Only a zero result lets the screen open and the polling worker start. Any other
    ''' result shows a message and starts nothing.
    ''' </summary>
    Private Sub LaunchAccountLookup()
        ' DoEvents lets the wait cursor paint before the wrapper setup and InitLookup run on the
        ' UI thread.
        Cursor.Current = Cursors.WaitCursor : Application.DoEvents()
        QSSSystem.QSSNetBase.GLLookupWrapper.DontReturnAcct = False
        QSSSystem.QSSNetBase.GLLookupWrapper.SessionID = QSSSystem.QSSNetBase.QSSClass.SessionID
        QSSSystem.QSSNetBase.GLLookupWrapper.UserDI = QSSSystem.QSSNetBase.QSSClass.UserDiNo
        QSSSystem.QSSNetBase.GLLookupWrapper.UserYR = QSSSystem.QSSNetBase.QSSClass.UserYear
        QSSSystem.QSSNetBase.GLLookupWrapper.UserSite = QSSSystem.QSSNetBase.QSSClass.UserSite
        ' The data name joins a fixed prefix with division and year, so division "01" and year
        ' "24" give "AccountEntryList0124".
        QSSSystem.QSSNetBase.GLLookupWrapper.DATAName = "AccountEntryList" & QSSSystem.QSSNetBase.QSSClass.UserDiNo & QSSSystem.QSSNetBase.QSSClass.UserYear
        If QSSSystem.QSSNetBase.GLLookupWrapper.InitLookup() <> 0 Then
            MsgBox("QSSGLAccountLookup is currently in use - Please close current QSSGLAccountLookup screen")
        Else
            Try
                ' Any exception from showing the lookup or starting the worker is caught and
                ' dropped, so execution still reaches the cursor reset below.
                QSSSystem.QSSNetBase.GLLookupWrapper.ShowLookUp(Nothing)
                ' RunWorkerAsync throws when the worker is already running, so a second launch
                ' reuses the poller that is still waiting rather than starting another.
                If BackgroundWorker1.IsBusy = False Then BackgroundWorker1.RunWorkerAsync()
            Catch ex As Exception
            End Try
        End If
        ' Reached on both the in-use path and the launch path, so the wait cursor is always
        ' cleared.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, not the UI thread. It checks AccountReturned every 100 ms, and the
    ''' loop ends only once that value is non-blank.
    ''' </summary>
    Private Sub Backgroundworker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            Dim ClipText As String = ""
            ' Trim makes a value of only spaces count as empty, so polling goes on until real text
            ' arrives.
            Do While ClipText.Trim.Length <= 0
                ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned : Threading.Thread.Sleep(100)
            Loop
            ' The text is handed off rather than applied here, because the qacct controls belong
            ' to the UI thread.
            UpdateAccountClass(ClipText)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Its signature matches UpdateClipText, so BeginInvoke can pass the returned string as the one
    ''' argument.
    ''' </summary>
    Private Delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    Private Sub UpdateAccountClass(ByVal clipText As String)
        ' BeginInvoke queues UpdateClipText on the thread that owns this control and returns at
        ' once, so the worker can finish without waiting for the UI update.
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), clipText) : Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Maps LookupNumber "01" through "10" to qacct01 through qacct10. Any other value matches no
    ''' case and changes nothing. Each case assigns the current GLLookupWrapper.AccountReturned
    ''' value, not the clipText argument.
    ''' </summary>
    Private Sub UpdateClipText(ByVal clipText As String)
        Select Case LookupNumber
            Case "01"
                qacct01.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "02"
                qacct02.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "03"
                qacct03.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "04"
                qacct04.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "05"
                qacct05.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "06"
                qacct06.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "07"
                qacct07.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "08"
                qacct08.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "09"
                qacct09.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
            Case "10"
                qacct10.ClipText = QSSSystem.QSSNetBase.GLLookupWrapper.AccountReturned
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' The first two characters of the field combo's text pick the field, and GetFieldSize returns
    ''' its width for ZeroPad. Every From/To handler below repeats this pattern with its own
    ''' numbered combo and box.
    ''' </summary>
    Private Sub txtRangeFrom01_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom01.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName1.Text, 2))
        Me.txtRangeFrom01.Text = ZeroPad(Me.txtRangeFrom01.Text, Size)
    End Sub

    ''' <summary>
    ''' Reads the same combo as its From box, so both ends of range 1 are padded to one width.
    ''' </summary>
    Private Sub txtRangeTo01_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo01.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName1.Text, 2))
        Me.txtRangeTo01.Text = ZeroPad(Me.txtRangeTo01.Text, Size)
    End Sub

    Private Sub txtRangeFrom02_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom02.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName2.Text, 2))
        Me.txtRangeFrom02.Text = ZeroPad(Me.txtRangeFrom02.Text, Size)
    End Sub

    Private Sub txtRangeTo02_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo02.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName2.Text, 2))
        Me.txtRangeTo02.Text = ZeroPad(Me.txtRangeTo02.Text, Size)
    End Sub

    Private Sub txtRangeFrom03_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom03.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName3.Text, 2))
        Me.txtRangeFrom03.Text = ZeroPad(Me.txtRangeFrom03.Text, Size)
    End Sub

    Private Sub txtRangeTo03_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo03.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName3.Text, 2))
        Me.txtRangeTo03.Text = ZeroPad(Me.txtRangeTo03.Text, Size)
    End Sub

    Private Sub txtRangeFrom04_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom04.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName4.Text, 2))
        Me.txtRangeFrom04.Text = ZeroPad(Me.txtRangeFrom04.Text, Size)
    End Sub

    Private Sub txtRangeTo04_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo04.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName4.Text, 2))
        Me.txtRangeTo04.Text = ZeroPad(Me.txtRangeTo04.Text, Size)
    End Sub

    Private Sub txtRangeFrom05_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom05.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName5.Text, 2))
        Me.txtRangeFrom05.Text = ZeroPad(Me.txtRangeFrom05.Text, Size)
    End Sub

    Private Sub txtRangeTo05_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo05.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName5.Text, 2))
        Me.txtRangeTo05.Text = ZeroPad(Me.txtRangeTo05.Text, Size)
    End Sub

    Private Sub txtRangeFrom06_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom06.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName6.Text, 2))
        Me.txtRangeFrom06.Text = ZeroPad(Me.txtRangeFrom06.Text, Size)
    End Sub

    Private Sub txtRangeTo06_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo06.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName6.Text, 2))
        Me.txtRangeTo06.Text = ZeroPad(Me.txtRangeTo06.Text, Size)
    End Sub

    Private Sub txtRangeFrom07_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom07.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName7.Text, 2))
        Me.txtRangeFrom07.Text = ZeroPad(Me.txtRangeFrom07.Text, Size)
    End Sub

    Private Sub txtRangeTo07_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo07.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName7.Text, 2))
        Me.txtRangeTo07.Text = ZeroPad(Me.txtRangeTo07.Text, Size)
    End Sub

    Private Sub txtRangeFrom08_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom08.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName8.Text, 2))
        Me.txtRangeFrom08.Text = ZeroPad(Me.txtRangeFrom08.Text, Size)
    End Sub

    Private Sub txtRangeTo08_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo08.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName8.Text, 2))
        Me.txtRangeTo08.Text = ZeroPad(Me.txtRangeTo08.Text, Size)
    End Sub

    Private Sub txtRangeFrom09_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom09.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName9.Text, 2))
        Me.txtRangeFrom09.Text = ZeroPad(Me.txtRangeFrom09.Text, Size)
    End Sub

    Private Sub txtRangeTo09_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo09.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName9.Text, 2))
        Me.txtRangeTo09.Text = ZeroPad(Me.txtRangeTo09.Text, Size)
    End Sub

    ''' <summary>
    ''' Ranges 10 through 12 follow the same pattern. Each box pads from the combo with its own
    ''' number, for example cboFieldName10 for this pair.
    ''' </summary>
    Private Sub txtRangeFrom10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom10.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName10.Text, 2))
        Me.txtRangeFrom10.Text = ZeroPad(Me.txtRangeFrom10.Text, Size)
    End Sub

    Private Sub txtRangeTo10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo10.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName10.Text, 2))
        Me.txtRangeTo10.Text = ZeroPad(Me.txtRangeTo10.Text, Size)
    End Sub

    Private Sub txtRangeFrom11_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom11.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName11.Text, 2))
        Me.txtRangeFrom11.Text = ZeroPad(Me.txtRangeFrom11.Text, Size)
    End Sub

    Private Sub txtRangeTo11_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo11.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName11.Text, 2))
        Me.txtRangeTo11.Text = ZeroPad(Me.txtRangeTo11.Text, Size)
    End Sub

    Private Sub txtRangeFrom12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeFrom12.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName12.Text, 2))
        Me.txtRangeFrom12.Text = ZeroPad(Me.txtRangeFrom12.Text, Size)
    End Sub

    Private Sub txtRangeTo12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRangeTo12.Leave
        Dim Size As Integer = GetFieldSize(Strings.Left(Me.cboFieldName12.Text, 2))
        Me.txtRangeTo12.Text = ZeroPad(Me.txtRangeTo12.Text, Size)
    End Sub

    ''' <summary>
    ''' Sets all 24 range boxes, From and To for rows 01 through 12, to non-editable before
    ''' AdjustQacFonts is called.
    ''' </summary>
    Private Sub ucAccountSelection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtRangeFrom01.Editable = False : Me.txtRangeTo01.Editable = False
        Me.txtRangeFrom02.Editable = False : Me.txtRangeTo02.Editable = False
        Me.txtRangeFrom03.Editable = False : Me.txtRangeTo03.Editable = False
        Me.txtRangeFrom04.Editable = False : Me.txtRangeTo04.Editable = False
        Me.txtRangeFrom05.Editable = False : Me.txtRangeTo05.Editable = False
        Me.txtRangeFrom06.Editable = False : Me.txtRangeTo06.Editable = False
        Me.txtRangeFrom07.Editable = False : Me.txtRangeTo07.Editable = False
        Me.txtRangeFrom08.Editable = False : Me.txtRangeTo08.Editable = False
        Me.txtRangeFrom09.Editable = False : Me.txtRangeTo09.Editable = False
        Me.txtRangeFrom10.Editable = False : Me.txtRangeTo10.Editable = False
        Me.txtRangeFrom11.Editable = False : Me.txtRangeTo11.Editable = False
        Me.txtRangeFrom12.Editable = False : Me.txtRangeTo12.Editable = False
        Me.AdjustQacFonts()
    End Sub

    ''' <summary>
    ''' One handler serves all ten account controls. The sender is cast to TELTANORAccountClass, and
    ''' a sender of any other type is ignored. The formatted text is measured in Courier New 8.5,
    ''' and only growth is applied: a box is never made narrower here.
    ''' </summary>
    Private Sub qacct01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qacct10.TextChanged, qacct09.TextChanged, qacct08.TextChanged, qacct07.TextChanged, qacct06.TextChanged, qacct05.TextChanged, qacct04.TextChanged, qacct03.TextChanged, qacct02.TextChanged, qacct01.TextChanged
        Dim tmpacct = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORAccountClass)
        If tmpacct IsNot Nothing Then
            Try
                With tmpacct
                    Dim theAcct As String = .FormattedText
                    Dim evalsize As SizeF
                    ' The Using block disposes both the Graphics and the Font right after the
                    ' single measurement.
                    Using g As Graphics = Me.CreateGraphics, fnt As New Font("Courier New", 8.5)
                        evalsize = g.MeasureString(theAcct, fnt)
                    End Using
                    ' Keeps a 30 px margin. Text measuring 260 px in a 250-wide box exceeds 220,
                    ' so the box becomes 290 wide. Text measuring 200 px leaves it unchanged.
                    If CInt(evalsize.Width) > tmpacct.Width - 30 Then
                        tmpacct.Width = CInt(evalsize.Width + 30)
                        ' The group box keeps 17 px past the box's right edge. With Left 100 and
                        ' Width 280, the right edge is 380, so a group narrower than 397 becomes
                        ' 397 wide.
                        If tmpacct.Left + tmpacct.Width + 17 > Me.grpAcctSelect.Width Then
                            ' Only grows the group box, and only when the widened account box
                            ' would pass its inner edge.
                            Me.grpAcctSelect.Width = tmpacct.Left + tmpacct.Width + 17
                            ' Keeps a 3 px gap between the groups. With the account group at Left
                            ' 10 and Width 397, its right edge is 407, so a range group at Left
                            ' 400 moves to 410.
                            If Me.grpAcctSelect.Left + Me.grpAcctSelect.Width + 3 > Me.grpRangeSelect.Left Then
                                Me.grpRangeSelect.Left = Me.grpAcctSelect.Left + Me.grpAcctSelect.Width + 3
                            End If
                        End If
                    End If
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub AdjustQacFonts()
    End Sub

End Class
