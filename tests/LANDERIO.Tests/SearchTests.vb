
<Collection("program")>
Public Class SearchTests

    Private Function Texts(ByVal cbo As ComboBox) As String()
        Return cbo.Items.Cast(Of Object).Select(Function(i) cbo.GetItemText(i)).ToArray()
    End Function

    ''' <summary>
    ''' The warrant search shown on a plain form, as a caller hosts it: the district and year lists
    ''' from the data, the status names, the rows of the warrants found, and Clear All.
    ''' </summary>
    <Fact>
    Public Sub SearchListsDistrictsYearsStatusesAndWarrantRows()
        StartProgram()
        Dim host As New Form With {.ClientSize = New Drawing.Size(640, 560)}
        Dim search As New ucSearch()
        host.Controls.Add(search)
        host.Show()
        Application.DoEvents()
        ' district.txt: 01 (two years), 03 and 05; CHGDIS allows 03, not 05; WARAPH "1" lets the user change it.
        Assert.Equal({"  ", "01", "03"}, Texts(search.cmbDistrict))
        Assert.True(search.cmbDistrict.Editable)
        ' CHGFY "YY2426": the years 2024 to 2026, the logon year chosen.
        Assert.Equal({"", "2024", "2025", "2026"}, Texts(search.cmbFY))
        Assert.Equal({"01", "2026", "A - All"}, {search.CurrDist, search.CurrFY, search.cmbStatus.Text})
        Assert.Equal({"Voided", Nothing}, {ucSearch.GetStatusDescFromCode("V"), ucSearch.GetStatusDescFromCode(" ")})

        search.grdSearchResults.Rows.Add("00000150")
        search.grdSearchResults.Rows.Add("00000200")
        Assert.Equal({"00000200", ""}, {search.GetWarrNo(1), search.GetWarrNo(2)})
        Assert.Equal({1, -1}, {search.GetWarrRow("00000200"), search.GetWarrRow("00000300")})

        search.cmbFY.SelectedIndex = 1
        search.cmbStatus.SelectedIndex = 3
        search.ClearAll()
        Assert.Equal({"01", "2026", "A - All", "0"}, {search.CurrDist, search.CurrFY, search.cmbStatus.Text, search.ResultsCount().ToString})
        search.CurrDist = "00"
        Assert.Equal("V - Voided", search.cmbStatus.Text)
        CloseAllForms()
    End Sub

End Class
