Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

<Collection("program")>
Public Class ControlsTests

    ''' <summary>Types keys into a control: a key-down and a character message a key.</summary>
    Private Shared Sub TypeInto(ByVal ctl As Control, ByVal keys As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In keys
            For Each msg As Integer In {&H100, &H102}
                Dim code As Integer = If(msg = &H100, AscW(Char.ToUpper(c)), AscW(c))
                wndProc.Invoke(ctl, New Object() {Message.Create(ctl.Handle, msg, New IntPtr(code), IntPtr.Zero)})
            Next
        Next
        Application.DoEvents()
    End Sub

    Private Shared Function OnForm(Of T As Control)(ByVal ctl As T) As T
        Dim f As New Form()
        f.Controls.Add(ctl)
        ctl.Location = New Drawing.Point(120, 20)
        f.Show()
        Application.DoEvents()
        Return ctl
    End Function

    <Fact>
    Public Sub TextBoxCasingNumericSpecAndEditable()
        Dim upper = OnForm(New TELTANORTextBox With {.EnforceUpperCase = True})
        TypeInto(upper, "ab1")
        Assert.Equal("AB1", upper.Text)

        Dim num = OnForm(New TELTANORTextBox With {.ContentSpec = TELTANORTextSpec.OneNumericOnly})
        TypeInto(num, "1a2")
        Assert.Equal("12", num.Text)

        Dim locked = OnForm(New TELTANORTextBox With {.Editable = False})
        TypeInto(locked, "x")
        Assert.Equal("", locked.Text)
        Assert.Equal(locked.BackColorOnUnEditable, locked.BackColor)
        upper.FindForm().Close() : num.FindForm().Close() : locked.FindForm().Close()
    End Sub

    <Fact>
    Public Sub CaptionLabelStandsBesideTheControl()
        Dim box = OnForm(New TELTANORTextBox With {.AssociateLabelText = "Site", .HasAssociateLabel = True})
        Dim caption As Label = box.AssociateLabel
        Assert.Same(box.Parent, caption.Parent)
        Assert.Equal("Site", caption.Text)
        Assert.True(caption.Right <= box.Left AndAlso caption.Top < box.Bottom AndAlso caption.Bottom > box.Top)
        box.Visible = False
        Assert.False(caption.Visible)
        box.FindForm().Close()
    End Sub

    <Fact>
    Public Sub ComboKeepsItsBlankItemUnderADataSource()
        Dim sites As New DataTable()
        sites.Columns.Add("No") : sites.Columns.Add("Name")
        sites.Rows.Add("0002", "WEST") : sites.Rows.Add("0001", "EAST")
        sites.DefaultView.Sort = "Name ASC"
        Dim combo = OnForm(New TELTANORComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList})
        combo.AddItem("", "")
        combo.DataSource = sites
        combo.ValueMember = "No"
        combo.DisplayMember = "Name"
        Assert.Equal(3, combo.ListCount)
        combo.SelectedIndex = 0
        Assert.Equal("", combo.SelectedValue.ToString)
        combo.SelectedIndex = 1
        Assert.Equal("0001", combo.SelectedValue)
        combo.Clear()
        combo.AddItem("A - All", "A")
        combo.AddItem("X - Void", "X")
        combo.SelectedValue = "X"
        Assert.Equal("X - Void", combo.Text)
        Assert.Equal(2, combo.ListCount)
        combo.FindForm().Close()
    End Sub

    <Fact>
    Public Sub DatePickerClearedGivesTheZeroDate()
        Dim picker = OnForm(New TELTANORDateTimePicker2 With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "MM/dd/yyyy"})
        picker.DateOnScreen = New Date(2014, 12, 19)
        Assert.Equal(New Date(2014, 12, 19), picker.DateOnScreen)
        picker.ClearDate()
        Assert.Equal(TELTANORDateTimePicker2.ZERO_DATE, picker.DateOnScreen)
        picker.Value = New Date(2015, 1, 2)
        Assert.Equal(New Date(2015, 1, 2), picker.DateOnScreen)
        picker.FindForm().Close()
    End Sub

    <Fact>
    Public Sub AccountBoxLaysTheAccountOutInItsFields()
        Dim acct As New TELTANORAccountClassEditingControl With {.FldCount = 3}
        For Each f In {(0, 2), (1, 3), (2, 5)}
            acct.FldLen(f.Item1) = f.Item2
            acct.FldDelimiter(f.Item1) = "-"
        Next
        acct.FldPresetAllFields = "??????????"
        acct.Setup()
        Assert.Equal("??-???-?????", acct.Text)
        acct.Text = "1234567890"
        Assert.Equal("12-345-67890", acct.FormattedText)
        acct.Text = "12-345-67890"
        Assert.Equal("1234567890", acct.ClipText)
    End Sub

End Class
