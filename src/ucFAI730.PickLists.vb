' Fills the five category drop-downs and runs the pick-list dialogs that edit the Type, Disp and
' Site text boxes of the FAI730 report control. Categories are read once from
' _FASSETCategoryDictionary into _Categories, then copied into every category combo as "No - Name"
' text, which ReturnID splits back into the number. Each selector button closes any dialog still
' held in its field, creates a new one, gives it the current ten text box values, and hooks
' DataReturned and FormClosed. When the dialog returns, the matching Load method writes the ten
' returned values back into the same boxes. For types, the _TypeSet value set by the button
' chooses which of the five rows is read and written, so it must stay fixed while that dialog is
' open.
Imports LANDERIO.QSSFASResources
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases

Partial Public Class ucFAI730
    Inherits System.Windows.Forms.UserControl

#Region "Properties"
#End Region

#Region "Copied and Pasted from module 700"

    ''' <summary>
    ''' Builds _Categories at most once, guarded by _GotCats, but rebuilds the items of all five
    ''' category combos from it on every call, so a second call refreshes the lists without
    ''' rereading the dictionary. If _FASSETCategoryDictionary is Nothing or has no entries,
    ''' _GotCats stays False and the next call tries again.
    ''' </summary>
    Private Sub LoadCategories()
        If _GotCats = False Then
            If _FASSETCategoryDictionary IsNot Nothing Then
                Dim Cat As FASSET.CATEGORY
                For Each DictEntry In _FASSETCategoryDictionary
                    Try
                        Cat = DictEntry.Value
                        ' A category is kept when its DiNo, trimmed and converted to an integer,
                        ' equals TELTANORClass.UserDiNo; for example, DiNo " 03 " and UserDiNo "3"
                        ' both give 3 and match. A DiNo that cannot convert, or an Add that
                        ' throws, is caught below, and only that category is skipped.
                        If CInt(Cat.DiNo.Trim()) = CInt(TELTANORClass.UserDiNo) Then
                            _Categories.Add(Cat.No, Cat.Name)
                        Else
                            ' Categories with another DiNo are added only when both __AllCats and
                            ' EntryPoint.IsDevMode are true; And evaluates both operands here.
                            If __AllCats And EntryPoint.IsDevMode Then _Categories.Add(Cat.No, Cat.Name)
                        End If
                    Catch ex As Exception
                    End Try
                    ' This is set inside the loop, so it becomes True once the first entry has
                    ' been visited, whether or not that entry was added.
                    _GotCats = True
                Next
            End If
        End If
        ' The combos are emptied first so that repeated calls do not duplicate items.
        qcboCat1.Items.Clear()
        qcboCat2.Items.Clear()
        qcboCat3.Items.Clear()
        qcboCat4.Items.Clear()
        qcboCat5.Items.Clear()
        For Each CatEntry In _Categories
            Try
                ' Each item is the number, " - ", then the name; for example, No 12 and Name
                ' Vehicles give "12 - Vehicles", which ReturnID splits back to "12". All five
                ' combos get the same list in the same order. A failing Add skips that entry for
                ' the remaining combos in the same pass.
                qcboCat1.Items.Add(CatEntry.Key & " - " & CatEntry.Value)
                qcboCat2.Items.Add(CatEntry.Key & " - " & CatEntry.Value)
                qcboCat3.Items.Add(CatEntry.Key & " - " & CatEntry.Value)
                qcboCat4.Items.Add(CatEntry.Key & " - " & CatEntry.Value)
                qcboCat5.Items.Add(CatEntry.Key & " - " & CatEntry.Value)
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Works on the FAI730 control held by frmReport rather than on Me, so it resets that instance:
    ''' the report name, each category combo's text with its ten type boxes, the ten Site, Disp and
    ''' Set boxes, and the three date controls.
    ''' </summary>
    Public Sub ClearField()
        With frmReport
            With .FAI730
                .qtxtReportName.Clear()
                .qcboCat1.Text = ""
                .qtxtType1_01.Text = ""
                .qtxtType1_02.Text = ""
                .qtxtType1_03.Text = ""
                .qtxtType1_04.Text = ""
                .qtxtType1_05.Text = ""
                .qtxtType1_06.Text = ""
                .qtxtType1_07.Text = ""
                .qtxtType1_08.Text = ""
                .qtxtType1_09.Text = ""
                .qtxtType1_10.Text = ""

                .qcboCat2.Text = ""
                .qtxtType2_01.Text = ""
                .qtxtType2_02.Text = ""
                .qtxtType2_03.Text = ""
                .qtxtType2_04.Text = ""
                .qtxtType2_05.Text = ""
                .qtxtType2_06.Text = ""
                .qtxtType2_07.Text = ""
                .qtxtType2_08.Text = ""
                .qtxtType2_09.Text = ""
                .qtxtType2_10.Text = ""

                .qcboCat3.Text = ""
                .qtxtType3_01.Text = ""
                .qtxtType3_02.Text = ""
                .qtxtType3_03.Text = ""
                .qtxtType3_04.Text = ""
                .qtxtType3_05.Text = ""
                .qtxtType3_06.Text = ""
                .qtxtType3_07.Text = ""
                .qtxtType3_08.Text = ""
                .qtxtType3_09.Text = ""
                .qtxtType3_10.Text = ""

                .qcboCat4.Text = ""
                .qtxtType4_01.Text = ""
                .qtxtType4_02.Text = ""
                .qtxtType4_03.Text = ""
                .qtxtType4_04.Text = ""
                .qtxtType4_05.Text = ""
                .qtxtType4_06.Text = ""
                .qtxtType4_07.Text = ""
                .qtxtType4_08.Text = ""
                .qtxtType4_09.Text = ""
                .qtxtType4_10.Text = ""

                .qcboCat5.Text = ""
                .qtxtType5_01.Text = ""
                .qtxtType5_02.Text = ""
                .qtxtType5_03.Text = ""
                .qtxtType5_04.Text = ""
                .qtxtType5_05.Text = ""
                .qtxtType5_06.Text = ""
                .qtxtType5_07.Text = ""
                .qtxtType5_08.Text = ""
                .qtxtType5_09.Text = ""
                .qtxtType5_10.Text = ""

                .qtxtSite01.Text = ""
                .qtxtSite02.Text = ""
                .qtxtSite03.Text = ""
                .qtxtSite04.Text = ""
                .qtxtSite05.Text = ""
                .qtxtSite06.Text = ""
                .qtxtSite07.Text = ""
                .qtxtSite08.Text = ""
                .qtxtSite09.Text = ""
                .qtxtSite10.Text = ""

                .qtxtDisp01.Text = ""
                .qtxtDisp02.Text = ""
                .qtxtDisp03.Text = ""
                .qtxtDisp04.Text = ""
                .qtxtDisp05.Text = ""
                .qtxtDisp06.Text = ""
                .qtxtDisp07.Text = ""
                .qtxtDisp08.Text = ""
                .qtxtDisp09.Text = ""
                .qtxtDisp10.Text = ""

                .qtxtSet01.Text = ""
                .qtxtSet02.Text = ""
                .qtxtSet03.Text = ""
                .qtxtSet04.Text = ""
                .qtxtSet05.Text = ""
                .qtxtSet06.Text = ""
                .qtxtSet07.Text = ""
                .qtxtSet08.Text = ""
                .qtxtSet09.Text = ""
                .qtxtSet10.Text = ""


                ' The date controls are reset through their own ClearDate method rather than
                ' through Text.
                .qdatChangeDate.ClearDate()
                .qdatDispDate.ClearDate()
                .qdatInvDate.ClearDate()
            End With
        End With
    End Sub

    ''' <summary>
    ''' Returns the text before the first " - " separator. For example, "12 - Vehicles" gives "12",
    ''' and text without the separator comes back whole. Because empty pieces are dropped, " -
    ''' Vehicles" gives "Vehicles". Empty text splits into no entries, so index 0 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Function ReturnID(ByVal DispText As String) As String

        Return DispText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)

    End Function

    ''' <summary>
    ''' Opens the type picker for category row 1. _TypeSet must be set before GetTypes below,
    ''' because GetTypes and the later LoadSelectedTypes both pick their row of text boxes from it.
    ''' </summary>
    Private Sub qbtnTypeSel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnTypeSel1.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "1"

        ' _TypeSelForm is one field shared by all five buttons. A dialog that is still open is
        ' closed, which detaches its handlers, before a new one replaces it and _TypeSet.
        _TypeSelForm = New frmTypeSel
        ' The dialog receives a new ten-element array holding row 1's current box texts.
        _TypeSelForm.Data = GetTypes()
        ' Both handlers detach themselves, so once the dialog has returned or closed its events no
        ' longer reach this control.
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Same as the row 1 button, but for row 2. The earlier dialog is closed before _TypeSet
    ''' changes, so a late return from it cannot write into the new row.
    ''' </summary>
    Private Sub qbtnTypeSel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnTypeSel2.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "2"

        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Same steps, for category row 3.
    ''' </summary>
    Private Sub qbtnTypeSel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnTypeSel3.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "3"

        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Same steps, for category row 4.
    ''' </summary>
    Private Sub qbtnTypeSel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnTypeSel4.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "4"

        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Same steps, for category row 5.
    ''' </summary>
    Private Sub qbtnTypeSel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnTypeSel5.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "5"

        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Builds a new array with indexes 0 to 9 from the row named by _TypeSet: index 0 holds box _01
    ''' and index 9 holds box _10. For any _TypeSet other than "1" to "5", no case matches and all
    ''' ten entries are Nothing.
    ''' </summary>
    Private Function GetTypes() As String()
        Dim Types(9) As String
        Select Case _TypeSet
            Case "1"
                Types(0) = qtxtType1_01.Text
                Types(1) = qtxtType1_02.Text
                Types(2) = qtxtType1_03.Text
                Types(3) = qtxtType1_04.Text
                Types(4) = qtxtType1_05.Text
                Types(5) = qtxtType1_06.Text
                Types(6) = qtxtType1_07.Text
                Types(7) = qtxtType1_08.Text
                Types(8) = qtxtType1_09.Text
                Types(9) = qtxtType1_10.Text
            Case "2"
                Types(0) = qtxtType2_01.Text
                Types(1) = qtxtType2_02.Text
                Types(2) = qtxtType2_03.Text
                Types(3) = qtxtType2_04.Text
                Types(4) = qtxtType2_05.Text
                Types(5) = qtxtType2_06.Text
                Types(6) = qtxtType2_07.Text
                Types(7) = qtxtType2_08.Text
                Types(8) = qtxtType2_09.Text
                Types(9) = qtxtType2_10.Text
            Case "3"
                Types(0) = qtxtType3_01.Text
                Types(1) = qtxtType3_02.Text
                Types(2) = qtxtType3_03.Text
                Types(3) = qtxtType3_04.Text
                Types(4) = qtxtType3_05.Text
                Types(5) = qtxtType3_06.Text
                Types(6) = qtxtType3_07.Text
                Types(7) = qtxtType3_08.Text
                Types(8) = qtxtType3_09.Text
                Types(9) = qtxtType3_10.Text
            Case "4"
                Types(0) = qtxtType4_01.Text
                Types(1) = qtxtType4_02.Text
                Types(2) = qtxtType4_03.Text
                Types(3) = qtxtType4_04.Text
                Types(4) = qtxtType4_05.Text
                Types(5) = qtxtType4_06.Text
                Types(6) = qtxtType4_07.Text
                Types(7) = qtxtType4_08.Text
                Types(8) = qtxtType4_09.Text
                Types(9) = qtxtType4_10.Text
            Case "5"
                Types(0) = qtxtType5_01.Text
                Types(1) = qtxtType5_02.Text
                Types(2) = qtxtType5_03.Text
                Types(3) = qtxtType5_04.Text
                Types(4) = qtxtType5_05.Text
                Types(5) = qtxtType5_06.Text
                Types(6) = qtxtType5_07.Text
                Types(7) = qtxtType5_08.Text
                Types(8) = qtxtType5_09.Text
                Types(9) = qtxtType5_10.Text
        End Select
        Return Types

    End Function

    ''' <summary>
    ''' Detaches DataReturned before reading, so a further DataReturned from the same dialog is
    ''' ignored. The dialog's array then goes into the row chosen when it was opened. The FormClosed
    ''' handler stays attached and removes itself later.
    ''' </summary>
    Private Sub TypeSelFormReturn()
        Try : RemoveHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn : Catch ex As Exception : End Try

        ' LoadSelectedTypes reads indexes 0 to 9, so the returned array needs at least ten
        ' entries.
        LoadSelectedTypes(_TypeSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Runs when the dialog closes, whether the user closes it or a button replaces it. The buttons
    ''' close the old dialog before reassigning _TypeSelForm, so the field still points at the
    ''' closing dialog here. Each removal has its own Try, so a failure in the first does not stop
    ''' the second.
    ''' </summary>
    Private Sub TypeSelFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try : RemoveHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn : Catch ex As Exception : End Try
        Try : RemoveHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed : Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Writes pstrData(0) to box _01 through pstrData(9) to box _10 of the row in _TypeSet. A
    ''' shorter array throws IndexOutOfRangeException after the earlier boxes have already been
    ''' written. An unmatched _TypeSet writes nothing.
    ''' </summary>
    Private Sub LoadSelectedTypes(ByVal pstrData() As String)
        Select Case _TypeSet
            Case "1"
                qtxtType1_01.Text = pstrData(0)
                qtxtType1_02.Text = pstrData(1)
                qtxtType1_03.Text = pstrData(2)
                qtxtType1_04.Text = pstrData(3)
                qtxtType1_05.Text = pstrData(4)
                qtxtType1_06.Text = pstrData(5)
                qtxtType1_07.Text = pstrData(6)
                qtxtType1_08.Text = pstrData(7)
                qtxtType1_09.Text = pstrData(8)
                qtxtType1_10.Text = pstrData(9)
            Case "2"
                qtxtType2_01.Text = pstrData(0)
                qtxtType2_02.Text = pstrData(1)
                qtxtType2_03.Text = pstrData(2)
                qtxtType2_04.Text = pstrData(3)
                qtxtType2_05.Text = pstrData(4)
                qtxtType2_06.Text = pstrData(5)
                qtxtType2_07.Text = pstrData(6)
                qtxtType2_08.Text = pstrData(7)
                qtxtType2_09.Text = pstrData(8)
                qtxtType2_10.Text = pstrData(9)
            Case "3"
                qtxtType3_01.Text = pstrData(0)
                qtxtType3_02.Text = pstrData(1)
                qtxtType3_03.Text = pstrData(2)
                qtxtType3_04.Text = pstrData(3)
                qtxtType3_05.Text = pstrData(4)
                qtxtType3_06.Text = pstrData(5)
                qtxtType3_07.Text = pstrData(6)
                qtxtType3_08.Text = pstrData(7)
                qtxtType3_09.Text = pstrData(8)
                qtxtType3_10.Text = pstrData(9)
            Case "4"
                qtxtType4_01.Text = pstrData(0)
                qtxtType4_02.Text = pstrData(1)
                qtxtType4_03.Text = pstrData(2)
                qtxtType4_04.Text = pstrData(3)
                qtxtType4_05.Text = pstrData(4)
                qtxtType4_06.Text = pstrData(5)
                qtxtType4_07.Text = pstrData(6)
                qtxtType4_08.Text = pstrData(7)
                qtxtType4_09.Text = pstrData(8)
                qtxtType4_10.Text = pstrData(9)
            Case "5"
                qtxtType5_01.Text = pstrData(0)
                qtxtType5_02.Text = pstrData(1)
                qtxtType5_03.Text = pstrData(2)
                qtxtType5_04.Text = pstrData(3)
                qtxtType5_05.Text = pstrData(4)
                qtxtType5_06.Text = pstrData(5)
                qtxtType5_07.Text = pstrData(6)
                qtxtType5_08.Text = pstrData(7)
                qtxtType5_09.Text = pstrData(8)
                qtxtType5_10.Text = pstrData(9)
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same open pattern as the type buttons, but for the single row of ten Disp boxes, so
    ''' no row selector is needed. The old dialog is closed while _DispSelForm still refers to it,
    ''' so its handlers detach before the field is reassigned.
    ''' </summary>
    Private Sub qbtnDispSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnDispSel.Click
        If _DispSelForm IsNot Nothing AndAlso Not _DispSelForm.IsDisposed Then _DispSelForm.Close()
        _DispSelForm = New frmDispSel
        _DispSelForm.Data = GetDisps()
        AddHandler _DispSelForm.DataReturned, AddressOf DispSelFormReturn
        AddHandler _DispSelForm.FormClosed, AddressOf DispSelFormClosed
        _DispSelForm.Show()
    End Sub

    ''' <summary>
    ''' Builds a new array in which index 0 holds qtxtDisp01 and index 9 holds qtxtDisp10; the
    ''' dialog gets this array rather than the boxes themselves.
    ''' </summary>
    Private Function GetDisps() As String()
        Dim Disps(9) As String
        Disps(0) = qtxtDisp01.Text
        Disps(1) = qtxtDisp02.Text
        Disps(2) = qtxtDisp03.Text
        Disps(3) = qtxtDisp04.Text
        Disps(4) = qtxtDisp05.Text
        Disps(5) = qtxtDisp06.Text
        Disps(6) = qtxtDisp07.Text
        Disps(7) = qtxtDisp08.Text
        Disps(8) = qtxtDisp09.Text
        Disps(9) = qtxtDisp10.Text
        Return Disps
    End Function

    ''' <summary>
    ''' Detaches DataReturned first, so only the first return from this dialog is applied, then
    ''' copies the dialog's array into the Disp boxes.
    ''' </summary>
    Private Sub DispSelFormReturn()
        Try : RemoveHandler _DispSelForm.DataReturned, AddressOf DispSelFormReturn : Catch ex As Exception : End Try
        LoadSelectedDisps(_DispSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Removes both handlers from the dialog that _DispSelForm still points to, each in its own Try
    ''' so one failure does not block the other.
    ''' </summary>
    Private Sub DispSelFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try : RemoveHandler _DispSelForm.DataReturned, AddressOf DispSelFormReturn : Catch ex As Exception : End Try
        Try : RemoveHandler _DispSelForm.FormClosed, AddressOf DispSelFormClosed : Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Needs an array of at least ten entries; index i goes to box i + 1, so pstrData(0) fills
    ''' qtxtDisp01.
    ''' </summary>
    Private Sub LoadSelectedDisps(ByVal pstrData() As String)
        qtxtDisp01.Text = pstrData(0)
        qtxtDisp02.Text = pstrData(1)
        qtxtDisp03.Text = pstrData(2)
        qtxtDisp04.Text = pstrData(3)
        qtxtDisp05.Text = pstrData(4)
        qtxtDisp06.Text = pstrData(5)
        qtxtDisp07.Text = pstrData(6)
        qtxtDisp08.Text = pstrData(7)
        qtxtDisp09.Text = pstrData(8)
        qtxtDisp10.Text = pstrData(9)
    End Sub

    Private Sub qbtnSiteSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnSiteSel.Click
        ' Reuses the single _SiteSelForm field, so a site dialog that is still open is closed,
        ' which detaches its handlers, before the field points to the new one.
        If _SiteSelForm IsNot Nothing AndAlso Not _SiteSelForm.IsDisposed Then _SiteSelForm.Close()
        ' The new dialog is created and filled before any handler is attached, so it cannot raise
        ' DataReturned into this control until Show has run.
        _SiteSelForm = New frmSiteSel
        _SiteSelForm.Data = GetSites()
        AddHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        AddHandler _SiteSelForm.FormClosed, AddressOf SiteSelFormClosed
        _SiteSelForm.Show()
    End Sub

    ''' <summary>
    ''' Builds a new array in which index 0 holds qtxtSite01 and index 9 holds qtxtSite10; this
    ''' order must match whatever LoadSelectedSites writes back.
    ''' </summary>
    Private Function GetSites() As String()
        Dim Sites(9) As String
        Sites(0) = qtxtSite01.Text
        Sites(1) = qtxtSite02.Text
        Sites(2) = qtxtSite03.Text
        Sites(3) = qtxtSite04.Text
        Sites(4) = qtxtSite05.Text
        Sites(5) = qtxtSite06.Text
        Sites(6) = qtxtSite07.Text
        Sites(7) = qtxtSite08.Text
        Sites(8) = qtxtSite09.Text
        Sites(9) = qtxtSite10.Text
        Return Sites
    End Function

    ''' <summary>
    ''' Detaches DataReturned before reading, so only the first return from this dialog is applied,
    ''' then hands the dialog's array to LoadSelectedSites.
    ''' </summary>
    Private Sub SiteSelFormReturn()
        Try : RemoveHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn : Catch ex As Exception : End Try
        LoadSelectedSites(_SiteSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Removes both handlers from the site dialog still held in _SiteSelForm, each in its own Try
    ''' so a failure in the first does not prevent the second.
    ''' </summary>
    Private Sub SiteSelFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try : RemoveHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn : Catch ex As Exception : End Try
        Try : RemoveHandler _SiteSelForm.FormClosed, AddressOf SiteSelFormClosed : Catch ex As Exception : End Try
    End Sub

#End Region

End Class
