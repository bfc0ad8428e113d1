Partial Class ucFAS200
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbCategory1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qtxtType101 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct101 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType102 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct102 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType103 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct103 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType104 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct104 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType105 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct105 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType106 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct106 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType107 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct107 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType108 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct108 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType109 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct109 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType110 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct110 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbCategory2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.qtxtType201 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct201 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType202 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct202 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType203 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct203 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType204 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct204 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType205 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct205 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType206 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct206 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType207 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct207 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType208 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct208 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType209 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct209 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType210 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct210 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbCategory3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qtxtType301 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct301 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType302 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct302 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType303 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct303 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType304 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct304 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType305 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct305 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType306 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct306 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType307 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct307 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType308 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct308 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType309 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct309 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType310 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct310 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbCategory4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qtxtType401 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct401 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType402 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct402 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType403 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct403 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType404 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct404 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType405 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct405 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType406 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct406 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType407 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct407 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType408 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct408 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType409 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct409 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType410 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct410 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbCategory5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.qtxtType501 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct501 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType502 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct502 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType503 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct503 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType504 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct504 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType505 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct505 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType506 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct506 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType507 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct507 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType508 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct508 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType509 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct509 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType510 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPct510 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Replacement value percentages: up to ten asset types for each of five categories."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Category 1"
        '
        'cmbCategory1
        '
        Me.cmbCategory1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory1.Location = New System.Drawing.Point(10, 62)
        Me.cmbCategory1.Name = "cmbCategory1"
        Me.cmbCategory1.Size = New System.Drawing.Size(150, 21)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Type      Percent"
        '
        'qtxtType101
        '
        Me.qtxtType101.Location = New System.Drawing.Point(10, 110)
        Me.qtxtType101.MaxLength = 4
        Me.qtxtType101.Name = "qtxtType101"
        Me.qtxtType101.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType101.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType101.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct101
        '
        Me.qtxtPct101.Location = New System.Drawing.Point(70, 110)
        Me.qtxtPct101.MaxLength = 5
        Me.qtxtPct101.Name = "qtxtPct101"
        Me.qtxtPct101.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct101.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct101.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType102
        '
        Me.qtxtType102.Location = New System.Drawing.Point(10, 138)
        Me.qtxtType102.MaxLength = 4
        Me.qtxtType102.Name = "qtxtType102"
        Me.qtxtType102.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType102.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType102.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct102
        '
        Me.qtxtPct102.Location = New System.Drawing.Point(70, 138)
        Me.qtxtPct102.MaxLength = 5
        Me.qtxtPct102.Name = "qtxtPct102"
        Me.qtxtPct102.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct102.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct102.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType103
        '
        Me.qtxtType103.Location = New System.Drawing.Point(10, 166)
        Me.qtxtType103.MaxLength = 4
        Me.qtxtType103.Name = "qtxtType103"
        Me.qtxtType103.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType103.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType103.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct103
        '
        Me.qtxtPct103.Location = New System.Drawing.Point(70, 166)
        Me.qtxtPct103.MaxLength = 5
        Me.qtxtPct103.Name = "qtxtPct103"
        Me.qtxtPct103.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct103.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct103.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType104
        '
        Me.qtxtType104.Location = New System.Drawing.Point(10, 194)
        Me.qtxtType104.MaxLength = 4
        Me.qtxtType104.Name = "qtxtType104"
        Me.qtxtType104.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType104.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType104.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct104
        '
        Me.qtxtPct104.Location = New System.Drawing.Point(70, 194)
        Me.qtxtPct104.MaxLength = 5
        Me.qtxtPct104.Name = "qtxtPct104"
        Me.qtxtPct104.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct104.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct104.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType105
        '
        Me.qtxtType105.Location = New System.Drawing.Point(10, 222)
        Me.qtxtType105.MaxLength = 4
        Me.qtxtType105.Name = "qtxtType105"
        Me.qtxtType105.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType105.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType105.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct105
        '
        Me.qtxtPct105.Location = New System.Drawing.Point(70, 222)
        Me.qtxtPct105.MaxLength = 5
        Me.qtxtPct105.Name = "qtxtPct105"
        Me.qtxtPct105.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct105.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct105.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType106
        '
        Me.qtxtType106.Location = New System.Drawing.Point(10, 250)
        Me.qtxtType106.MaxLength = 4
        Me.qtxtType106.Name = "qtxtType106"
        Me.qtxtType106.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType106.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType106.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct106
        '
        Me.qtxtPct106.Location = New System.Drawing.Point(70, 250)
        Me.qtxtPct106.MaxLength = 5
        Me.qtxtPct106.Name = "qtxtPct106"
        Me.qtxtPct106.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct106.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct106.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType107
        '
        Me.qtxtType107.Location = New System.Drawing.Point(10, 278)
        Me.qtxtType107.MaxLength = 4
        Me.qtxtType107.Name = "qtxtType107"
        Me.qtxtType107.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType107.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType107.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct107
        '
        Me.qtxtPct107.Location = New System.Drawing.Point(70, 278)
        Me.qtxtPct107.MaxLength = 5
        Me.qtxtPct107.Name = "qtxtPct107"
        Me.qtxtPct107.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct107.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct107.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType108
        '
        Me.qtxtType108.Location = New System.Drawing.Point(10, 306)
        Me.qtxtType108.MaxLength = 4
        Me.qtxtType108.Name = "qtxtType108"
        Me.qtxtType108.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType108.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType108.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct108
        '
        Me.qtxtPct108.Location = New System.Drawing.Point(70, 306)
        Me.qtxtPct108.MaxLength = 5
        Me.qtxtPct108.Name = "qtxtPct108"
        Me.qtxtPct108.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct108.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct108.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType109
        '
        Me.qtxtType109.Location = New System.Drawing.Point(10, 334)
        Me.qtxtType109.MaxLength = 4
        Me.qtxtType109.Name = "qtxtType109"
        Me.qtxtType109.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType109.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType109.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct109
        '
        Me.qtxtPct109.Location = New System.Drawing.Point(70, 334)
        Me.qtxtPct109.MaxLength = 5
        Me.qtxtPct109.Name = "qtxtPct109"
        Me.qtxtPct109.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct109.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct109.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType110
        '
        Me.qtxtType110.Location = New System.Drawing.Point(10, 362)
        Me.qtxtType110.MaxLength = 4
        Me.qtxtType110.Name = "qtxtType110"
        Me.qtxtType110.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType110.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType110.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct110
        '
        Me.qtxtPct110.Location = New System.Drawing.Point(70, 362)
        Me.qtxtPct110.MaxLength = 5
        Me.qtxtPct110.Name = "qtxtPct110"
        Me.qtxtPct110.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct110.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct110.KeyPress, AddressOf NumericKeyPressCheck
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(172, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Category 2"
        '
        'cmbCategory2
        '
        Me.cmbCategory2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory2.Location = New System.Drawing.Point(172, 62)
        Me.cmbCategory2.Name = "cmbCategory2"
        Me.cmbCategory2.Size = New System.Drawing.Size(150, 21)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(172, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Type      Percent"
        '
        'qtxtType201
        '
        Me.qtxtType201.Location = New System.Drawing.Point(172, 110)
        Me.qtxtType201.MaxLength = 4
        Me.qtxtType201.Name = "qtxtType201"
        Me.qtxtType201.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType201.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType201.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct201
        '
        Me.qtxtPct201.Location = New System.Drawing.Point(232, 110)
        Me.qtxtPct201.MaxLength = 5
        Me.qtxtPct201.Name = "qtxtPct201"
        Me.qtxtPct201.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct201.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct201.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType202
        '
        Me.qtxtType202.Location = New System.Drawing.Point(172, 138)
        Me.qtxtType202.MaxLength = 4
        Me.qtxtType202.Name = "qtxtType202"
        Me.qtxtType202.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType202.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType202.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct202
        '
        Me.qtxtPct202.Location = New System.Drawing.Point(232, 138)
        Me.qtxtPct202.MaxLength = 5
        Me.qtxtPct202.Name = "qtxtPct202"
        Me.qtxtPct202.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct202.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct202.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType203
        '
        Me.qtxtType203.Location = New System.Drawing.Point(172, 166)
        Me.qtxtType203.MaxLength = 4
        Me.qtxtType203.Name = "qtxtType203"
        Me.qtxtType203.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType203.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType203.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct203
        '
        Me.qtxtPct203.Location = New System.Drawing.Point(232, 166)
        Me.qtxtPct203.MaxLength = 5
        Me.qtxtPct203.Name = "qtxtPct203"
        Me.qtxtPct203.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct203.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct203.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType204
        '
        Me.qtxtType204.Location = New System.Drawing.Point(172, 194)
        Me.qtxtType204.MaxLength = 4
        Me.qtxtType204.Name = "qtxtType204"
        Me.qtxtType204.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType204.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType204.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct204
        '
        Me.qtxtPct204.Location = New System.Drawing.Point(232, 194)
        Me.qtxtPct204.MaxLength = 5
        Me.qtxtPct204.Name = "qtxtPct204"
        Me.qtxtPct204.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct204.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct204.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType205
        '
        Me.qtxtType205.Location = New System.Drawing.Point(172, 222)
        Me.qtxtType205.MaxLength = 4
        Me.qtxtType205.Name = "qtxtType205"
        Me.qtxtType205.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType205.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType205.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct205
        '
        Me.qtxtPct205.Location = New System.Drawing.Point(232, 222)
        Me.qtxtPct205.MaxLength = 5
        Me.qtxtPct205.Name = "qtxtPct205"
        Me.qtxtPct205.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct205.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct205.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType206
        '
        Me.qtxtType206.Location = New System.Drawing.Point(172, 250)
        Me.qtxtType206.MaxLength = 4
        Me.qtxtType206.Name = "qtxtType206"
        Me.qtxtType206.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType206.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType206.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct206
        '
        Me.qtxtPct206.Location = New System.Drawing.Point(232, 250)
        Me.qtxtPct206.MaxLength = 5
        Me.qtxtPct206.Name = "qtxtPct206"
        Me.qtxtPct206.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct206.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct206.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType207
        '
        Me.qtxtType207.Location = New System.Drawing.Point(172, 278)
        Me.qtxtType207.MaxLength = 4
        Me.qtxtType207.Name = "qtxtType207"
        Me.qtxtType207.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType207.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType207.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct207
        '
        Me.qtxtPct207.Location = New System.Drawing.Point(232, 278)
        Me.qtxtPct207.MaxLength = 5
        Me.qtxtPct207.Name = "qtxtPct207"
        Me.qtxtPct207.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct207.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct207.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType208
        '
        Me.qtxtType208.Location = New System.Drawing.Point(172, 306)
        Me.qtxtType208.MaxLength = 4
        Me.qtxtType208.Name = "qtxtType208"
        Me.qtxtType208.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType208.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType208.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct208
        '
        Me.qtxtPct208.Location = New System.Drawing.Point(232, 306)
        Me.qtxtPct208.MaxLength = 5
        Me.qtxtPct208.Name = "qtxtPct208"
        Me.qtxtPct208.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct208.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct208.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType209
        '
        Me.qtxtType209.Location = New System.Drawing.Point(172, 334)
        Me.qtxtType209.MaxLength = 4
        Me.qtxtType209.Name = "qtxtType209"
        Me.qtxtType209.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType209.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType209.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct209
        '
        Me.qtxtPct209.Location = New System.Drawing.Point(232, 334)
        Me.qtxtPct209.MaxLength = 5
        Me.qtxtPct209.Name = "qtxtPct209"
        Me.qtxtPct209.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct209.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct209.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType210
        '
        Me.qtxtType210.Location = New System.Drawing.Point(172, 362)
        Me.qtxtType210.MaxLength = 4
        Me.qtxtType210.Name = "qtxtType210"
        Me.qtxtType210.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType210.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType210.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct210
        '
        Me.qtxtPct210.Location = New System.Drawing.Point(232, 362)
        Me.qtxtPct210.MaxLength = 5
        Me.qtxtPct210.Name = "qtxtPct210"
        Me.qtxtPct210.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct210.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct210.KeyPress, AddressOf NumericKeyPressCheck
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(334, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Category 3"
        '
        'cmbCategory3
        '
        Me.cmbCategory3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory3.Location = New System.Drawing.Point(334, 62)
        Me.cmbCategory3.Name = "cmbCategory3"
        Me.cmbCategory3.Size = New System.Drawing.Size(150, 21)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(334, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Type      Percent"
        '
        'qtxtType301
        '
        Me.qtxtType301.Location = New System.Drawing.Point(334, 110)
        Me.qtxtType301.MaxLength = 4
        Me.qtxtType301.Name = "qtxtType301"
        Me.qtxtType301.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType301.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType301.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct301
        '
        Me.qtxtPct301.Location = New System.Drawing.Point(394, 110)
        Me.qtxtPct301.MaxLength = 5
        Me.qtxtPct301.Name = "qtxtPct301"
        Me.qtxtPct301.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct301.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct301.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType302
        '
        Me.qtxtType302.Location = New System.Drawing.Point(334, 138)
        Me.qtxtType302.MaxLength = 4
        Me.qtxtType302.Name = "qtxtType302"
        Me.qtxtType302.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType302.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType302.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct302
        '
        Me.qtxtPct302.Location = New System.Drawing.Point(394, 138)
        Me.qtxtPct302.MaxLength = 5
        Me.qtxtPct302.Name = "qtxtPct302"
        Me.qtxtPct302.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct302.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct302.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType303
        '
        Me.qtxtType303.Location = New System.Drawing.Point(334, 166)
        Me.qtxtType303.MaxLength = 4
        Me.qtxtType303.Name = "qtxtType303"
        Me.qtxtType303.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType303.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType303.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct303
        '
        Me.qtxtPct303.Location = New System.Drawing.Point(394, 166)
        Me.qtxtPct303.MaxLength = 5
        Me.qtxtPct303.Name = "qtxtPct303"
        Me.qtxtPct303.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct303.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct303.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType304
        '
        Me.qtxtType304.Location = New System.Drawing.Point(334, 194)
        Me.qtxtType304.MaxLength = 4
        Me.qtxtType304.Name = "qtxtType304"
        Me.qtxtType304.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType304.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType304.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct304
        '
        Me.qtxtPct304.Location = New System.Drawing.Point(394, 194)
        Me.qtxtPct304.MaxLength = 5
        Me.qtxtPct304.Name = "qtxtPct304"
        Me.qtxtPct304.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct304.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct304.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType305
        '
        Me.qtxtType305.Location = New System.Drawing.Point(334, 222)
        Me.qtxtType305.MaxLength = 4
        Me.qtxtType305.Name = "qtxtType305"
        Me.qtxtType305.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType305.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType305.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct305
        '
        Me.qtxtPct305.Location = New System.Drawing.Point(394, 222)
        Me.qtxtPct305.MaxLength = 5
        Me.qtxtPct305.Name = "qtxtPct305"
        Me.qtxtPct305.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct305.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct305.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType306
        '
        Me.qtxtType306.Location = New System.Drawing.Point(334, 250)
        Me.qtxtType306.MaxLength = 4
        Me.qtxtType306.Name = "qtxtType306"
        Me.qtxtType306.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType306.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType306.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct306
        '
        Me.qtxtPct306.Location = New System.Drawing.Point(394, 250)
        Me.qtxtPct306.MaxLength = 5
        Me.qtxtPct306.Name = "qtxtPct306"
        Me.qtxtPct306.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct306.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct306.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType307
        '
        Me.qtxtType307.Location = New System.Drawing.Point(334, 278)
        Me.qtxtType307.MaxLength = 4
        Me.qtxtType307.Name = "qtxtType307"
        Me.qtxtType307.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType307.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType307.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct307
        '
        Me.qtxtPct307.Location = New System.Drawing.Point(394, 278)
        Me.qtxtPct307.MaxLength = 5
        Me.qtxtPct307.Name = "qtxtPct307"
        Me.qtxtPct307.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct307.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct307.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType308
        '
        Me.qtxtType308.Location = New System.Drawing.Point(334, 306)
        Me.qtxtType308.MaxLength = 4
        Me.qtxtType308.Name = "qtxtType308"
        Me.qtxtType308.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType308.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType308.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct308
        '
        Me.qtxtPct308.Location = New System.Drawing.Point(394, 306)
        Me.qtxtPct308.MaxLength = 5
        Me.qtxtPct308.Name = "qtxtPct308"
        Me.qtxtPct308.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct308.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct308.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType309
        '
        Me.qtxtType309.Location = New System.Drawing.Point(334, 334)
        Me.qtxtType309.MaxLength = 4
        Me.qtxtType309.Name = "qtxtType309"
        Me.qtxtType309.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType309.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType309.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct309
        '
        Me.qtxtPct309.Location = New System.Drawing.Point(394, 334)
        Me.qtxtPct309.MaxLength = 5
        Me.qtxtPct309.Name = "qtxtPct309"
        Me.qtxtPct309.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct309.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct309.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType310
        '
        Me.qtxtType310.Location = New System.Drawing.Point(334, 362)
        Me.qtxtType310.MaxLength = 4
        Me.qtxtType310.Name = "qtxtType310"
        Me.qtxtType310.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType310.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType310.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct310
        '
        Me.qtxtPct310.Location = New System.Drawing.Point(394, 362)
        Me.qtxtPct310.MaxLength = 5
        Me.qtxtPct310.Name = "qtxtPct310"
        Me.qtxtPct310.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct310.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct310.KeyPress, AddressOf NumericKeyPressCheck
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(496, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Category 4"
        '
        'cmbCategory4
        '
        Me.cmbCategory4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory4.Location = New System.Drawing.Point(496, 62)
        Me.cmbCategory4.Name = "cmbCategory4"
        Me.cmbCategory4.Size = New System.Drawing.Size(150, 21)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(496, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Type      Percent"
        '
        'qtxtType401
        '
        Me.qtxtType401.Location = New System.Drawing.Point(496, 110)
        Me.qtxtType401.MaxLength = 4
        Me.qtxtType401.Name = "qtxtType401"
        Me.qtxtType401.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType401.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType401.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct401
        '
        Me.qtxtPct401.Location = New System.Drawing.Point(556, 110)
        Me.qtxtPct401.MaxLength = 5
        Me.qtxtPct401.Name = "qtxtPct401"
        Me.qtxtPct401.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct401.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct401.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType402
        '
        Me.qtxtType402.Location = New System.Drawing.Point(496, 138)
        Me.qtxtType402.MaxLength = 4
        Me.qtxtType402.Name = "qtxtType402"
        Me.qtxtType402.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType402.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType402.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct402
        '
        Me.qtxtPct402.Location = New System.Drawing.Point(556, 138)
        Me.qtxtPct402.MaxLength = 5
        Me.qtxtPct402.Name = "qtxtPct402"
        Me.qtxtPct402.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct402.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct402.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType403
        '
        Me.qtxtType403.Location = New System.Drawing.Point(496, 166)
        Me.qtxtType403.MaxLength = 4
        Me.qtxtType403.Name = "qtxtType403"
        Me.qtxtType403.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType403.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType403.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct403
        '
        Me.qtxtPct403.Location = New System.Drawing.Point(556, 166)
        Me.qtxtPct403.MaxLength = 5
        Me.qtxtPct403.Name = "qtxtPct403"
        Me.qtxtPct403.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct403.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct403.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType404
        '
        Me.qtxtType404.Location = New System.Drawing.Point(496, 194)
        Me.qtxtType404.MaxLength = 4
        Me.qtxtType404.Name = "qtxtType404"
        Me.qtxtType404.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType404.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType404.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct404
        '
        Me.qtxtPct404.Location = New System.Drawing.Point(556, 194)
        Me.qtxtPct404.MaxLength = 5
        Me.qtxtPct404.Name = "qtxtPct404"
        Me.qtxtPct404.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct404.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct404.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType405
        '
        Me.qtxtType405.Location = New System.Drawing.Point(496, 222)
        Me.qtxtType405.MaxLength = 4
        Me.qtxtType405.Name = "qtxtType405"
        Me.qtxtType405.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType405.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType405.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct405
        '
        Me.qtxtPct405.Location = New System.Drawing.Point(556, 222)
        Me.qtxtPct405.MaxLength = 5
        Me.qtxtPct405.Name = "qtxtPct405"
        Me.qtxtPct405.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct405.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct405.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType406
        '
        Me.qtxtType406.Location = New System.Drawing.Point(496, 250)
        Me.qtxtType406.MaxLength = 4
        Me.qtxtType406.Name = "qtxtType406"
        Me.qtxtType406.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType406.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType406.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct406
        '
        Me.qtxtPct406.Location = New System.Drawing.Point(556, 250)
        Me.qtxtPct406.MaxLength = 5
        Me.qtxtPct406.Name = "qtxtPct406"
        Me.qtxtPct406.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct406.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct406.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType407
        '
        Me.qtxtType407.Location = New System.Drawing.Point(496, 278)
        Me.qtxtType407.MaxLength = 4
        Me.qtxtType407.Name = "qtxtType407"
        Me.qtxtType407.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType407.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType407.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct407
        '
        Me.qtxtPct407.Location = New System.Drawing.Point(556, 278)
        Me.qtxtPct407.MaxLength = 5
        Me.qtxtPct407.Name = "qtxtPct407"
        Me.qtxtPct407.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct407.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct407.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType408
        '
        Me.qtxtType408.Location = New System.Drawing.Point(496, 306)
        Me.qtxtType408.MaxLength = 4
        Me.qtxtType408.Name = "qtxtType408"
        Me.qtxtType408.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType408.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType408.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct408
        '
        Me.qtxtPct408.Location = New System.Drawing.Point(556, 306)
        Me.qtxtPct408.MaxLength = 5
        Me.qtxtPct408.Name = "qtxtPct408"
        Me.qtxtPct408.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct408.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct408.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType409
        '
        Me.qtxtType409.Location = New System.Drawing.Point(496, 334)
        Me.qtxtType409.MaxLength = 4
        Me.qtxtType409.Name = "qtxtType409"
        Me.qtxtType409.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType409.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType409.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct409
        '
        Me.qtxtPct409.Location = New System.Drawing.Point(556, 334)
        Me.qtxtPct409.MaxLength = 5
        Me.qtxtPct409.Name = "qtxtPct409"
        Me.qtxtPct409.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct409.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct409.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType410
        '
        Me.qtxtType410.Location = New System.Drawing.Point(496, 362)
        Me.qtxtType410.MaxLength = 4
        Me.qtxtType410.Name = "qtxtType410"
        Me.qtxtType410.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType410.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType410.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct410
        '
        Me.qtxtPct410.Location = New System.Drawing.Point(556, 362)
        Me.qtxtPct410.MaxLength = 5
        Me.qtxtPct410.Name = "qtxtPct410"
        Me.qtxtPct410.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct410.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct410.KeyPress, AddressOf NumericKeyPressCheck
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(658, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Category 5"
        '
        'cmbCategory5
        '
        Me.cmbCategory5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory5.Location = New System.Drawing.Point(658, 62)
        Me.cmbCategory5.Name = "cmbCategory5"
        Me.cmbCategory5.Size = New System.Drawing.Size(150, 21)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(658, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Type      Percent"
        '
        'qtxtType501
        '
        Me.qtxtType501.Location = New System.Drawing.Point(658, 110)
        Me.qtxtType501.MaxLength = 4
        Me.qtxtType501.Name = "qtxtType501"
        Me.qtxtType501.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType501.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType501.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct501
        '
        Me.qtxtPct501.Location = New System.Drawing.Point(718, 110)
        Me.qtxtPct501.MaxLength = 5
        Me.qtxtPct501.Name = "qtxtPct501"
        Me.qtxtPct501.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct501.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct501.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType502
        '
        Me.qtxtType502.Location = New System.Drawing.Point(658, 138)
        Me.qtxtType502.MaxLength = 4
        Me.qtxtType502.Name = "qtxtType502"
        Me.qtxtType502.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType502.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType502.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct502
        '
        Me.qtxtPct502.Location = New System.Drawing.Point(718, 138)
        Me.qtxtPct502.MaxLength = 5
        Me.qtxtPct502.Name = "qtxtPct502"
        Me.qtxtPct502.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct502.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct502.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType503
        '
        Me.qtxtType503.Location = New System.Drawing.Point(658, 166)
        Me.qtxtType503.MaxLength = 4
        Me.qtxtType503.Name = "qtxtType503"
        Me.qtxtType503.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType503.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType503.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct503
        '
        Me.qtxtPct503.Location = New System.Drawing.Point(718, 166)
        Me.qtxtPct503.MaxLength = 5
        Me.qtxtPct503.Name = "qtxtPct503"
        Me.qtxtPct503.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct503.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct503.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType504
        '
        Me.qtxtType504.Location = New System.Drawing.Point(658, 194)
        Me.qtxtType504.MaxLength = 4
        Me.qtxtType504.Name = "qtxtType504"
        Me.qtxtType504.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType504.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType504.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct504
        '
        Me.qtxtPct504.Location = New System.Drawing.Point(718, 194)
        Me.qtxtPct504.MaxLength = 5
        Me.qtxtPct504.Name = "qtxtPct504"
        Me.qtxtPct504.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct504.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct504.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType505
        '
        Me.qtxtType505.Location = New System.Drawing.Point(658, 222)
        Me.qtxtType505.MaxLength = 4
        Me.qtxtType505.Name = "qtxtType505"
        Me.qtxtType505.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType505.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType505.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct505
        '
        Me.qtxtPct505.Location = New System.Drawing.Point(718, 222)
        Me.qtxtPct505.MaxLength = 5
        Me.qtxtPct505.Name = "qtxtPct505"
        Me.qtxtPct505.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct505.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct505.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType506
        '
        Me.qtxtType506.Location = New System.Drawing.Point(658, 250)
        Me.qtxtType506.MaxLength = 4
        Me.qtxtType506.Name = "qtxtType506"
        Me.qtxtType506.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType506.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType506.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct506
        '
        Me.qtxtPct506.Location = New System.Drawing.Point(718, 250)
        Me.qtxtPct506.MaxLength = 5
        Me.qtxtPct506.Name = "qtxtPct506"
        Me.qtxtPct506.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct506.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct506.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType507
        '
        Me.qtxtType507.Location = New System.Drawing.Point(658, 278)
        Me.qtxtType507.MaxLength = 4
        Me.qtxtType507.Name = "qtxtType507"
        Me.qtxtType507.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType507.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType507.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct507
        '
        Me.qtxtPct507.Location = New System.Drawing.Point(718, 278)
        Me.qtxtPct507.MaxLength = 5
        Me.qtxtPct507.Name = "qtxtPct507"
        Me.qtxtPct507.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct507.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct507.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType508
        '
        Me.qtxtType508.Location = New System.Drawing.Point(658, 306)
        Me.qtxtType508.MaxLength = 4
        Me.qtxtType508.Name = "qtxtType508"
        Me.qtxtType508.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType508.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType508.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct508
        '
        Me.qtxtPct508.Location = New System.Drawing.Point(718, 306)
        Me.qtxtPct508.MaxLength = 5
        Me.qtxtPct508.Name = "qtxtPct508"
        Me.qtxtPct508.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct508.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct508.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType509
        '
        Me.qtxtType509.Location = New System.Drawing.Point(658, 334)
        Me.qtxtType509.MaxLength = 4
        Me.qtxtType509.Name = "qtxtType509"
        Me.qtxtType509.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType509.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType509.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct509
        '
        Me.qtxtPct509.Location = New System.Drawing.Point(718, 334)
        Me.qtxtPct509.MaxLength = 5
        Me.qtxtPct509.Name = "qtxtPct509"
        Me.qtxtPct509.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct509.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct509.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtType510
        '
        Me.qtxtType510.Location = New System.Drawing.Point(658, 362)
        Me.qtxtType510.MaxLength = 4
        Me.qtxtType510.Name = "qtxtType510"
        Me.qtxtType510.Size = New System.Drawing.Size(50, 20)
        AddHandler Me.qtxtType510.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtType510.KeyPress, AddressOf NumericKeyPressCheck
        '
        'qtxtPct510
        '
        Me.qtxtPct510.Location = New System.Drawing.Point(718, 362)
        Me.qtxtPct510.MaxLength = 5
        Me.qtxtPct510.Name = "qtxtPct510"
        Me.qtxtPct510.Size = New System.Drawing.Size(60, 20)
        AddHandler Me.qtxtPct510.Enter, AddressOf TextBox_Enter
        AddHandler Me.qtxtPct510.KeyPress, AddressOf NumericKeyPressCheck
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 396)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Types are asset type codes; percentages are whole numbers."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(430, 396)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Blank entries are sent as zeros."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(700, 396)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = ""
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.Label11)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.cmbCategory1)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.qtxtType101)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct101)
        Me.grpGroupBox.Controls.Add(Me.qtxtType102)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct102)
        Me.grpGroupBox.Controls.Add(Me.qtxtType103)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct103)
        Me.grpGroupBox.Controls.Add(Me.qtxtType104)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct104)
        Me.grpGroupBox.Controls.Add(Me.qtxtType105)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct105)
        Me.grpGroupBox.Controls.Add(Me.qtxtType106)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct106)
        Me.grpGroupBox.Controls.Add(Me.qtxtType107)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct107)
        Me.grpGroupBox.Controls.Add(Me.qtxtType108)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct108)
        Me.grpGroupBox.Controls.Add(Me.qtxtType109)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct109)
        Me.grpGroupBox.Controls.Add(Me.qtxtType110)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct110)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.cmbCategory2)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.qtxtType201)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct201)
        Me.grpGroupBox.Controls.Add(Me.qtxtType202)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct202)
        Me.grpGroupBox.Controls.Add(Me.qtxtType203)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct203)
        Me.grpGroupBox.Controls.Add(Me.qtxtType204)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct204)
        Me.grpGroupBox.Controls.Add(Me.qtxtType205)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct205)
        Me.grpGroupBox.Controls.Add(Me.qtxtType206)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct206)
        Me.grpGroupBox.Controls.Add(Me.qtxtType207)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct207)
        Me.grpGroupBox.Controls.Add(Me.qtxtType208)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct208)
        Me.grpGroupBox.Controls.Add(Me.qtxtType209)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct209)
        Me.grpGroupBox.Controls.Add(Me.qtxtType210)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct210)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.cmbCategory3)
        Me.grpGroupBox.Controls.Add(Me.Label8)
        Me.grpGroupBox.Controls.Add(Me.qtxtType301)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct301)
        Me.grpGroupBox.Controls.Add(Me.qtxtType302)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct302)
        Me.grpGroupBox.Controls.Add(Me.qtxtType303)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct303)
        Me.grpGroupBox.Controls.Add(Me.qtxtType304)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct304)
        Me.grpGroupBox.Controls.Add(Me.qtxtType305)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct305)
        Me.grpGroupBox.Controls.Add(Me.qtxtType306)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct306)
        Me.grpGroupBox.Controls.Add(Me.qtxtType307)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct307)
        Me.grpGroupBox.Controls.Add(Me.qtxtType308)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct308)
        Me.grpGroupBox.Controls.Add(Me.qtxtType309)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct309)
        Me.grpGroupBox.Controls.Add(Me.qtxtType310)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct310)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.cmbCategory4)
        Me.grpGroupBox.Controls.Add(Me.Label9)
        Me.grpGroupBox.Controls.Add(Me.qtxtType401)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct401)
        Me.grpGroupBox.Controls.Add(Me.qtxtType402)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct402)
        Me.grpGroupBox.Controls.Add(Me.qtxtType403)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct403)
        Me.grpGroupBox.Controls.Add(Me.qtxtType404)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct404)
        Me.grpGroupBox.Controls.Add(Me.qtxtType405)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct405)
        Me.grpGroupBox.Controls.Add(Me.qtxtType406)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct406)
        Me.grpGroupBox.Controls.Add(Me.qtxtType407)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct407)
        Me.grpGroupBox.Controls.Add(Me.qtxtType408)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct408)
        Me.grpGroupBox.Controls.Add(Me.qtxtType409)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct409)
        Me.grpGroupBox.Controls.Add(Me.qtxtType410)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct410)
        Me.grpGroupBox.Controls.Add(Me.Label5)
        Me.grpGroupBox.Controls.Add(Me.cmbCategory5)
        Me.grpGroupBox.Controls.Add(Me.Label10)
        Me.grpGroupBox.Controls.Add(Me.qtxtType501)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct501)
        Me.grpGroupBox.Controls.Add(Me.qtxtType502)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct502)
        Me.grpGroupBox.Controls.Add(Me.qtxtType503)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct503)
        Me.grpGroupBox.Controls.Add(Me.qtxtType504)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct504)
        Me.grpGroupBox.Controls.Add(Me.qtxtType505)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct505)
        Me.grpGroupBox.Controls.Add(Me.qtxtType506)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct506)
        Me.grpGroupBox.Controls.Add(Me.qtxtType507)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct507)
        Me.grpGroupBox.Controls.Add(Me.qtxtType508)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct508)
        Me.grpGroupBox.Controls.Add(Me.qtxtType509)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct509)
        Me.grpGroupBox.Controls.Add(Me.qtxtType510)
        Me.grpGroupBox.Controls.Add(Me.qtxtPct510)
        Me.grpGroupBox.Controls.Add(Me.Label12)
        Me.grpGroupBox.Controls.Add(Me.Label13)
        Me.grpGroupBox.Controls.Add(Me.Label14)
        Me.grpGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(826, 427)
        Me.grpGroupBox.TabStop = False
        '
        'ucFAS200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS200"
        Me.Size = New System.Drawing.Size(832, 433)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
