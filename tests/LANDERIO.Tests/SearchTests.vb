
<Collection("program")>
Public Class SearchTests

    ''' <summary>Starts the program and shows the warrant search on a plain form, as a caller hosts it.</summary>
    Private Function OpenSearch() As ucSearch
        StartProgram()
        Dim host As New Form With {.ClientSize = New Drawing.Size(640, 560)}
        Dim search As New ucSearch()
        host.Controls.Add(search)
        host.Show()
        Application.DoEvents()
        Return search
    End Function

    Private Function Texts(ByVal cbo As ComboBox) As String()
        Return cbo.Items.Cast(Of Object).Select(Function(i) cbo.GetItemText(i)).ToArray()
    End Function

    ''' <summary>The search's own check of its parameters (private, and nothing in the module calls it); the status shown.</summary>
    Private Function Check(ByVal search As ucSearch) As String
        EntryPoint._mainForm.DisplayStatus("")
        Dim ok As Boolean = CBool(GetType(ucSearch).GetMethod("ValidateSearchParms", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(search, Nothing))
        Return If(ok, "OK", EntryPoint._mainForm.lblStatus.Text)
    End Function

    <Fact>
    Public Sub OpeningFillsTheDistrictAndYearListsFromTheData()
        Dim search As ucSearch = OpenSearch()
        ' district.txt: 01 (two years), 03 and 05; CHGDIS allows 03, not 05; WARAPH "1" fixes the district.
        Assert.Equal({"  ", "01", "03"}, Texts(search.cmbDistrict))
        Assert.Equal("01", search.cmbDistrict.Text)
        Assert.False(search.cmbDistrict.Editable)
        ' CHGFY "YY2426": the years 2024 to 2026, the logon year chosen.
        Assert.Equal({"", "2024", "2025", "2026"}, Texts(search.cmbFY))
        Assert.Equal({"01", "2026", "A - All"}, {search.CurrDist, search.CurrFY, search.cmbStatus.Text})
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub AWarrantFromAboveWarrantToIsRefusedWithItsMessage()
        Dim search As ucSearch = OpenSearch()
        search.txtWarrantFrom.Text = "200"
        search.txtWarrantTo.Text = "150"
        Assert.Equal("'Warrant from' value should be less/equal to 'Warrant to'", Check(search))
        Assert.Equal("00000200", search.txtWarrantFrom.Text)
        search.txtWarrantTo.Text = "200"
        Assert.Equal("OK", Check(search))
        search.txtWarrantFrom.Clear()
        Assert.Equal("Please enter the 'Warrant from' value", Check(search))
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub ADistrictAndYearWithoutARecordIsRefused()
        Dim search As ucSearch = OpenSearch()
        search.cmbFY.SelectedIndex = 1
        Assert.Equal("The selected Dist/FY information is not available", Check(search))
        search.cmbFY.SelectedIndex = 2
        Assert.Equal("OK", Check(search))
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub ADateFromAfterDateToIsRefused()
        Dim search As ucSearch = OpenSearch()
        search.qdtStartDate.DateOnScreen = #3/1/2026#
        search.qdtEndDate.DateOnScreen = #2/1/2026#
        Assert.Equal("'Date from' value should be less/equal to 'Date to'", Check(search))
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub DistrictZeroShowsVoidedWarrants()
        Dim search As ucSearch = OpenSearch()
        search.CurrDist = "00"
        Assert.Equal("V - Voided", search.cmbStatus.Text)
        CloseAllForms()
    End Sub

    <Fact>
    Public Sub ClearAllGoesBackToTheLogonDistrictAndYear()
        Dim search As ucSearch = OpenSearch()
        search.cmbFY.SelectedIndex = 1
        search.cmbStatus.SelectedIndex = 3
        search.txtWarrantFrom.Text = "5"
        search.ClearAll()
        Assert.Equal({"01", "2026", "A - All", ""}, {search.CurrDist, search.CurrFY, search.cmbStatus.Text, search.txtWarrantFrom.Text})
        CloseAllForms()
    End Sub

End Class
