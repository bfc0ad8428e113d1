' Stand-in for the vendor framework's status strip manager: it adds a status strip to a form and
' keeps it filled with the status message, the user-security text, the form mode, the date, the
' time and the user's year, district and site.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORStatusStripManager
        Private ReadOnly _form As Form
        Private _strip As StatusStrip
        Private _message, _usersec, _mode, _date, _time, _year, _district, _site As ToolStripStatusLabel
        Private _clock As Timer

        Public Sub New(ByVal form As Form)
            _form = form
        End Sub

        ''' <summary>
        ''' Builds the strip at the bottom of the form with the labels asked for. No caller turns on
        ''' the caps-lock or num-lock labels, and the strip mode (the vendor's colouring) changes
        ''' nothing here.
        ''' </summary>
        Public Sub SetUpStatusStrips(ByVal showDate As Boolean, ByVal showTime As Boolean, ByVal showYear As Boolean,
                                     ByVal showCapsLock As Boolean, ByVal showNumLock As Boolean, ByVal showDistrict As Boolean,
                                     ByVal showSite As Boolean, ByVal showMode As Boolean, ByVal showMessage As Boolean,
                                     ByVal stripMode As TELTANORStatusStripMode, ByVal formMode As DATA_FORM_MODE)
            ' A form keeps one strip: one set up before (by this or another manager) goes.
            For Each old As Control In _form.Controls.Find("ssStatusManager", False)
                old.Dispose()
            Next
            _strip = New StatusStrip With {.Name = "ssStatusManager", .Dock = DockStyle.Bottom}
            _message = AddLabel("tslStatusMessage", showMessage, True)
            _usersec = AddLabel("tslUserSec", False, False)
            _mode = AddLabel("tslFormMode", showMode, False)
            _date = AddLabel("tslDate", showDate, False)
            _time = AddLabel("tslTime", showTime, False)
            _year = AddLabel("tslYear", showYear, False)
            _district = AddLabel("tslDistrict", showDistrict, False)
            _site = AddLabel("tslSite", showSite, False)
            Select Case formMode
                Case DATA_FORM_MODE.INSPECT : _mode.Text = "Inspect"
                Case DATA_FORM_MODE.CHANGE : _mode.Text = "Change"
                Case DATA_FORM_MODE.ADD : _mode.Text = "Add"
                Case DATA_FORM_MODE.Pick : _mode.Text = "Pick"
            End Select
            _mode.Visible = showMode AndAlso _mode.Text <> ""
            _form.Controls.Add(_strip)
            _clock = New Timer With {.Interval = 1000}
            AddHandler _clock.Tick, Sub() UpdateInfo()
            AddHandler _strip.Disposed, Sub() _clock.Dispose()
            UpdateInfo()
            _clock.Start()
        End Sub

        Public Sub setStatusMessage(ByVal msg As String)
            _message.Text = If(msg, "")
            _strip.Refresh()
        End Sub

        Public Sub setUsersecString(ByVal usersec As String)
            _usersec.Text = If(usersec, "")
            _usersec.Visible = _usersec.Text <> ""
        End Sub

        Private Function AddLabel(ByVal name As String, ByVal visible As Boolean, ByVal spring As Boolean) As ToolStripStatusLabel
            Dim label As New ToolStripStatusLabel With {.Name = name, .Visible = visible, .Spring = spring,
                                                        .TextAlign = If(spring, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)}
            If Not spring Then label.BorderSides = ToolStripStatusLabelBorderSides.All
            _strip.Items.Add(label)
            Return label
        End Function

        ''' <summary>Date, time and the session's year, district and site, refreshed every second.</summary>
        Private Sub UpdateInfo()
            _date.Text = Now.ToShortDateString()
            _time.Text = Now.ToLongTimeString()
            _year.Text = "Yr: " & getFullYear(TELTANORClass.UserYear)
            _district.Text = "Dist: " & TELTANORClass.UserDiNo
            _site.Text = "Site: " & TELTANORClass.UserSite
        End Sub
    End Class

End Namespace
