' Feeds three pop-up pick lists (dispositions, inventory sets and sites) from, and back into, rows
' of ten text boxes on the control. For dispositions and sets, a button click closes any open
' picker, seeds a new one with the ten current box values and subscribes to its DataReturned and
' FormClosed events. The picker is shown modeless, so results arrive later through the Return
' handler, which copies the returned array back into the same ten boxes in the same order. The
' Closed handlers detach both subscriptions from whatever form the matching field holds. The site
' picker has only the closing and loading steps here.
Option Explicit On
Option Strict On

Partial Public Class ucFAI750
    Inherits System.Windows.Forms.UserControl

    'Added to allow selection of Site using a pop-up form

    Private Sub SiteSelFormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        ' Detaches from the form held in _SiteSelForm rather than from sender; each removal has
        ' its own Try, so a failure on the first still lets the second run, and any exception is
        ' discarded.
        Try
            RemoveHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _SiteSelForm.FormClosed, AddressOf SiteSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies by position, index 0 into qtxtSite01 through index 9 into qtxtSite10; an array
    ''' shorter than ten throws IndexOutOfRangeException after the boxes before the missing index
    ''' have been filled.
    ''' </summary>
    Private Sub LoadSelectedSites(ByVal pstrData() As String)

        'Loading the Sites
        Me.qtxtSite01.Text = pstrData(0)
        Me.qtxtSite02.Text = pstrData(1)
        Me.qtxtSite03.Text = pstrData(2)
        Me.qtxtSite04.Text = pstrData(3)
        Me.qtxtSite05.Text = pstrData(4)
        Me.qtxtSite06.Text = pstrData(5)
        Me.qtxtSite07.Text = pstrData(6)
        Me.qtxtSite08.Text = pstrData(7)
        Me.qtxtSite09.Text = pstrData(8)
        Me.qtxtSite10.Text = pstrData(9)

    End Sub

    Private Sub qbtnDispSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbtnDispSel.Click

        ' Closing the old picker before the field is replaced lets its FormClosed handler, which
        ' reads _DispSelForm rather than sender, detach from that old instance; a disposed form is
        ' skipped because it cannot be closed again.
        If _DispSelForm IsNot Nothing AndAlso Not _DispSelForm.IsDisposed Then
            _DispSelForm.Close()
        End If
        _DispSelForm = New frmDispSel
        ' Each click builds a fresh picker seeded with what the boxes hold now, so edits typed
        ' since the last pick are carried in.
        _DispSelForm.Data = GetDisps()
        'The event handler will fire after the valid disposition is Selected using the Search Form
        AddHandler _DispSelForm.DataReturned, AddressOf DispSelFormReturn
        AddHandler _DispSelForm.FormClosed, AddressOf DispSelFormClosed
        ' Show is modeless and returns at once; the chosen values come back later through
        ' DispSelFormReturn.
        _DispSelForm.Show()

    End Sub

    ''' <summary>
    ''' Dim (9) gives ten slots, 0 through 9, one per box in order; LoadSelectedDisps reads that
    ''' same order back.
    ''' </summary>
    Private Function GetDisps() As String()

        'Fetch the Disps on the screen that will be populated into the
        'Dispsels form.

        Dim pstrDispells(9) As String

        'Loading the Disp Numbers
        pstrDispells(0) = Me.qtxtDisp01.Text
        pstrDispells(1) = Me.qtxtDisp02.Text
        pstrDispells(2) = Me.qtxtDisp03.Text
        pstrDispells(3) = Me.qtxtDisp04.Text
        pstrDispells(4) = Me.qtxtDisp05.Text
        pstrDispells(5) = Me.qtxtDisp06.Text
        pstrDispells(6) = Me.qtxtDisp07.Text
        pstrDispells(7) = Me.qtxtDisp08.Text
        pstrDispells(8) = Me.qtxtDisp09.Text
        pstrDispells(9) = Me.qtxtDisp10.Text

        Return pstrDispells

    End Function

    Private Sub DispSelFormReturn()

        Try
            ' Detaching first means only the first DataReturned from this picker instance writes
            ' to the boxes; a later one from the same form is ignored.
            RemoveHandler _DispSelForm.DataReturned, AddressOf DispSelFormReturn
        Catch ex As Exception

        End Try
        LoadSelectedDisps(_DispSelForm.GetReturnArray)

    End Sub

    Private Sub DispSelFormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            RemoveHandler _DispSelForm.DataReturned, AddressOf DispSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _DispSelForm.FormClosed, AddressOf DispSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same positional mapping as the site loader: the array needs at least ten elements, or it
    ''' throws once the missing index is reached.
    ''' </summary>
    Private Sub LoadSelectedDisps(ByVal pstrData() As String)

        'Loading the Disps
        Me.qtxtDisp01.Text = pstrData(0)
        Me.qtxtDisp02.Text = pstrData(1)
        Me.qtxtDisp03.Text = pstrData(2)
        Me.qtxtDisp04.Text = pstrData(3)
        Me.qtxtDisp05.Text = pstrData(4)
        Me.qtxtDisp06.Text = pstrData(5)
        Me.qtxtDisp07.Text = pstrData(6)
        Me.qtxtDisp08.Text = pstrData(7)
        Me.qtxtDisp09.Text = pstrData(8)
        Me.qtxtDisp10.Text = pstrData(9)

    End Sub

    Private Sub qbtnSetSel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbtnInvSel.Click

        ' Same sequence as the disposition button: close any open picker, seed a new one from the
        ' ten set boxes, wire both events, then show it modeless.
        If _InvSetSelForm IsNot Nothing AndAlso Not _InvSetSelForm.IsDisposed Then
            _InvSetSelForm.Close()
        End If
        _InvSetSelForm = New frmInvSetSel
        _InvSetSelForm.Data = GetSets()
        'The event handler will fire after the valid set is Selected using the Search Form
        AddHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
        AddHandler _InvSetSelForm.FormClosed, AddressOf SetSelFormClosed
        _InvSetSelForm.Show()

    End Sub

    Private Function GetSets() As String()

        'Fetch the Sets on the screen that will be populated into the
        'Setsels form.

        Dim pstrSets(9) As String

        'Loading the Sets
        pstrSets(0) = Me.qtxtSet01.Text
        pstrSets(1) = Me.qtxtSet02.Text
        pstrSets(2) = Me.qtxtSet03.Text
        pstrSets(3) = Me.qtxtSet04.Text
        pstrSets(4) = Me.qtxtSet05.Text
        pstrSets(5) = Me.qtxtSet06.Text
        pstrSets(6) = Me.qtxtSet07.Text
        pstrSets(7) = Me.qtxtSet08.Text
        pstrSets(8) = Me.qtxtSet09.Text
        pstrSets(9) = Me.qtxtSet10.Text

        Return pstrSets

    End Function

    Private Sub SetSelFormReturn()

        Try
            ' As with dispositions, only the first returned selection from this instance reaches
            ' LoadSelectedSets.
            RemoveHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
        Catch ex As Exception

        End Try
        LoadSelectedSets(_InvSetSelForm.GetReturnArray)

    End Sub

    Private Sub SetSelFormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            RemoveHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _InvSetSelForm.FormClosed, AddressOf SetSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadSelectedSets(ByVal pstrData() As String)

        'Loading the Sets
        Me.qtxtSet01.Text = pstrData(0)
        Me.qtxtSet02.Text = pstrData(1)
        Me.qtxtSet03.Text = pstrData(2)
        Me.qtxtSet04.Text = pstrData(3)
        Me.qtxtSet05.Text = pstrData(4)
        Me.qtxtSet06.Text = pstrData(5)
        Me.qtxtSet07.Text = pstrData(6)
        Me.qtxtSet08.Text = pstrData(7)
        Me.qtxtSet09.Text = pstrData(8)
        Me.qtxtSet10.Text = pstrData(9)

    End Sub

End Class
