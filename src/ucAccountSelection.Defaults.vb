' Resets and inspects a selection panel built from up to twelve rows, each with an account mask, a
' field combo and From/To range boxes. ClearFields and SetupAccounts run SetupAcct over the first
' ten masks, and ClearFields also blanks every combo and range box and then locks the range boxes.
' DefaultsChanged lets callers ask whether any row now differs from that cleared state. Controls
' are found by building their names from the row number inside grpAcctSelect and grpRangeSelect,
' so renaming a control silently drops it from the check.
Imports TELTANORSystem.GUI.Controls
Imports System.Windows.Forms
Partial Public Class ucAccountSelection
    Inherits System.Windows.Forms.UserControl

#Region " Common Account Selection Variables "


#End Region


    ''' <summary>
    ''' Nothing is cached, so every read rescans all rows through CheckForChangedDefaults.
    ''' </summary>
    Public ReadOnly Property DefaultsChanged() As Boolean
        Get
            Return CheckForChangedDefaults()
        End Get
    End Property

    ''' <summary>
    ''' Only stores and returns _DoSort; no code here reads it.
    ''' </summary>
    Public Property DoSort() As Boolean
        Get
            Return _DoSort
        End Get
        Set(ByVal value As Boolean)
            _DoSort = value
        End Set
    End Property

    ''' <summary>
    ''' Scans rows 1 to 12 and returns True if any account mask, field choice or range bound differs
    ''' from the blank defaults. It returns False when nothing differs or when every lookup fails.
    ''' </summary>
    Private Function CheckForChangedDefaults() As Boolean
        Dim ChangedDefaults As Boolean
        Dim i As Integer
        Dim AcctClass As String
        Dim tbox As String
        Dim accttxt As String
        ChangedDefaults = False
        'System Description: Check for any new security restrictions from defaults
        'Inputs: none
        'Returns: whether the defaults have changed

        For i = 1 To 12
            ' Each of the four checks has its own Try, so a failed lookup or cast skips only that
            ' check. Controls(name) yields Nothing for an unknown key, and reading a member of
            ' Nothing throws, which is swallowed.
            Try
                ' The row number is zero-padded, so i = 3 gives "qacct03".
                AcctClass = "qacct" & String.Format("{0:00}", i)
                accttxt = CType(grpAcctSelect.Controls(AcctClass), TELTANORSystem.GUI.Controls.TELTANORAccountClass).ClipText
                ' Placeholder "?" characters and spaces are ignored. "????" reduces to "" and is
                ' unchanged, while "12??" reduces to "12" and counts as changed.
                If Trim(Replace(accttxt, "?", "")) <> "" Then
                    ChangedDefaults = True
                    ' Leaving at the first difference means later rows are never examined.
                    Exit For
                End If
            Catch ex As Exception

            End Try
            Try
                Dim _cbo As TELTANORComboBox
                ' This name is not padded, so i = 3 gives "cboFieldName3" while the other controls
                ' use "03".
                _cbo = CType(grpRangeSelect.Controls("cboFieldName" + i.ToString), TELTANORComboBox)
                ' Only index 0 counts as the default. An empty selection (index -1) also counts as
                ' changed.
                If _cbo.SelectedIndex <> 0 Then
                    ChangedDefaults = True
                    Exit For
                End If
            Catch ex As Exception

            End Try
            Try
                tbox = "txtRangeFrom" & String.Format("{0:00}", i)
                ' Any text at all counts, including a lone space, since it is not trimmed.
                If CType(grpRangeSelect.Controls(tbox), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text <> "" Then
                    ChangedDefaults = True
                    Exit For
                End If
            Catch ex As Exception

            End Try
            Try
                tbox = "txtRangeTo" & String.Format("{0:00}", i)
                If CType(grpRangeSelect.Controls(tbox), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text <> "" Then
                    ChangedDefaults = True
                    Exit For
                End If
            Catch ex As Exception

            End Try
        Next
        Return ChangedDefaults
    End Function

    Friend Sub ClearFields()
        'System Description: Clear out all textbox user input areas of control, defaulted lookups
        Try
            ' One Try covers all ten calls, so an exception stops the remaining SetupAcct calls,
            ' but the combos and range boxes below are still reset. Only the first mask is passed
            ' True, and masks 11 and 12 are not set up here.
            SetupAcct(Me.qacct01, True)
            SetupAcct(Me.qacct02, False)
            SetupAcct(Me.qacct03, False)
            SetupAcct(Me.qacct04, False)
            SetupAcct(Me.qacct05, False)
            SetupAcct(Me.qacct06, False)
            SetupAcct(Me.qacct07, False)
            SetupAcct(Me.qacct08, False)
            SetupAcct(Me.qacct09, False)
            SetupAcct(Me.qacct10, False)
        Catch ex As Exception

        End Try

        ' The change check reads SelectedIndex rather than Text, so this reset and that check
        ' depend on how the combo maps empty text to an index.
        Me.cboFieldName1.Text = ""
        Me.cboFieldName2.Text = ""
        Me.cboFieldName3.Text = ""
        Me.cboFieldName4.Text = ""
        Me.cboFieldName5.Text = ""
        Me.cboFieldName6.Text = ""
        Me.cboFieldName7.Text = ""
        Me.cboFieldName8.Text = ""
        Me.cboFieldName9.Text = ""
        Me.cboFieldName10.Text = ""
        Me.cboFieldName11.Text = ""
        Me.cboFieldName12.Text = ""

        ' Both bounds of every row are emptied, which is what the From and To checks in
        ' CheckForChangedDefaults compare against "".
        Me.txtRangeFrom01.Clear()
        Me.txtRangeFrom02.Clear()
        Me.txtRangeFrom03.Clear()
        Me.txtRangeFrom04.Clear()
        Me.txtRangeFrom05.Clear()
        Me.txtRangeFrom06.Clear()
        Me.txtRangeFrom07.Clear()
        Me.txtRangeFrom08.Clear()
        Me.txtRangeFrom09.Clear()
        Me.txtRangeFrom10.Clear()
        Me.txtRangeFrom11.Clear()
        Me.txtRangeFrom12.Clear()
        Me.txtRangeTo01.Clear()
        Me.txtRangeTo02.Clear()
        Me.txtRangeTo03.Clear()
        Me.txtRangeTo04.Clear()
        Me.txtRangeTo05.Clear()
        Me.txtRangeTo06.Clear()
        Me.txtRangeTo07.Clear()
        Me.txtRangeTo08.Clear()
        Me.txtRangeTo09.Clear()
        Me.txtRangeTo10.Clear()
        Me.txtRangeTo11.Clear()
        Me.txtRangeTo12.Clear()

        ' The range boxes are locked only after they are cleared, so each row is left empty and
        ' read-only.
        txtRangeFrom01.Editable = False
        txtRangeTo01.Editable = False

        txtRangeFrom02.Editable = False
        txtRangeTo02.Editable = False

        txtRangeFrom03.Editable = False
        txtRangeTo03.Editable = False

        txtRangeFrom04.Editable = False
        txtRangeTo04.Editable = False

        txtRangeFrom05.Editable = False
        txtRangeTo05.Editable = False

        txtRangeFrom06.Editable = False
        txtRangeTo06.Editable = False

        txtRangeFrom07.Editable = False
        txtRangeTo07.Editable = False

        txtRangeFrom08.Editable = False
        txtRangeTo08.Editable = False

        txtRangeFrom09.Editable = False
        txtRangeTo09.Editable = False

        txtRangeFrom10.Editable = False
        txtRangeTo10.Editable = False

        txtRangeFrom11.Editable = False
        txtRangeTo11.Editable = False

        txtRangeFrom12.Editable = False
        txtRangeTo12.Editable = False

    End Sub

    ''' <summary>
    ''' These are the same ten calls that open ClearFields, so a change to one list should be
    ''' mirrored in the other. Failures are swallowed in the same way.
    ''' </summary>
    Friend Sub SetupAccounts()
        'System Description: Establish user security for account level to enter and control of GL account mask

        Try
            SetupAcct(Me.qacct01, True)
            SetupAcct(Me.qacct02, False)
            SetupAcct(Me.qacct03, False)
            SetupAcct(Me.qacct04, False)
            SetupAcct(Me.qacct05, False)
            SetupAcct(Me.qacct06, False)
            SetupAcct(Me.qacct07, False)
            SetupAcct(Me.qacct08, False)
            SetupAcct(Me.qacct09, False)
            SetupAcct(Me.qacct10, False)
        Catch ex As Exception

        End Try

    End Sub


End Class
