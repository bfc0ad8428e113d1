Partial Class ucFAS127
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.btnCategorySelections = New System.Windows.Forms.Button()
        Me.qcmbOrder = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.btnLocationSelections = New System.Windows.Forms.Button()
        Me.qtxtFederalTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederalTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederalTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederalTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederalTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederalTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederalTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.qtxtFederalTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.qtxtFederalFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStateTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.qtxtStateTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.qtxtStateFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocalTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.qtxtLocalTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.qtxtLocalFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtGLFundTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.qtxtGLFundFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocationTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.qtxtLocationFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFunctionTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.qtxtFunctionFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCatTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qtxtCatFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qcmbPrimarySort2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPrimarySort3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPrimarySort4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPrimarySort5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPrimarySort6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPrimarySort1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtSkipLessThan = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.qdtpPeriodEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.btnCategorySelections)
        Me.grpGroupBox.Controls.Add(Me.qcmbOrder)
        Me.grpGroupBox.Controls.Add(Me.Label65)
        Me.grpGroupBox.Controls.Add(Me.btnLocationSelections)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo8)
        Me.grpGroupBox.Controls.Add(Me.Label56)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom8)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo7)
        Me.grpGroupBox.Controls.Add(Me.Label57)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo6)
        Me.grpGroupBox.Controls.Add(Me.Label58)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo5)
        Me.grpGroupBox.Controls.Add(Me.Label59)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo4)
        Me.grpGroupBox.Controls.Add(Me.Label60)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo3)
        Me.grpGroupBox.Controls.Add(Me.Label61)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo2)
        Me.grpGroupBox.Controls.Add(Me.Label62)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom2)
        Me.grpGroupBox.Controls.Add(Me.Label63)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalTo1)
        Me.grpGroupBox.Controls.Add(Me.Label64)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederalFrom1)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo8)
        Me.grpGroupBox.Controls.Add(Me.Label47)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom8)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo7)
        Me.grpGroupBox.Controls.Add(Me.Label48)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo6)
        Me.grpGroupBox.Controls.Add(Me.Label49)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo5)
        Me.grpGroupBox.Controls.Add(Me.Label50)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo4)
        Me.grpGroupBox.Controls.Add(Me.Label51)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo3)
        Me.grpGroupBox.Controls.Add(Me.Label52)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo2)
        Me.grpGroupBox.Controls.Add(Me.Label53)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom2)
        Me.grpGroupBox.Controls.Add(Me.Label54)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateTo1)
        Me.grpGroupBox.Controls.Add(Me.Label55)
        Me.grpGroupBox.Controls.Add(Me.qtxtStateFrom1)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo8)
        Me.grpGroupBox.Controls.Add(Me.Label43)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom8)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo7)
        Me.grpGroupBox.Controls.Add(Me.Label44)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo6)
        Me.grpGroupBox.Controls.Add(Me.Label45)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo5)
        Me.grpGroupBox.Controls.Add(Me.Label46)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo4)
        Me.grpGroupBox.Controls.Add(Me.Label42)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo3)
        Me.grpGroupBox.Controls.Add(Me.Label41)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo2)
        Me.grpGroupBox.Controls.Add(Me.Label40)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom2)
        Me.grpGroupBox.Controls.Add(Me.Label39)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalTo1)
        Me.grpGroupBox.Controls.Add(Me.Label38)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocalFrom1)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo7)
        Me.grpGroupBox.Controls.Add(Me.Label30)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo6)
        Me.grpGroupBox.Controls.Add(Me.Label31)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo5)
        Me.grpGroupBox.Controls.Add(Me.Label32)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo4)
        Me.grpGroupBox.Controls.Add(Me.Label33)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo3)
        Me.grpGroupBox.Controls.Add(Me.Label34)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo2)
        Me.grpGroupBox.Controls.Add(Me.Label35)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom2)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundTo1)
        Me.grpGroupBox.Controls.Add(Me.Label36)
        Me.grpGroupBox.Controls.Add(Me.Label37)
        Me.grpGroupBox.Controls.Add(Me.qtxtGLFundFrom1)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo7)
        Me.grpGroupBox.Controls.Add(Me.Label22)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo6)
        Me.grpGroupBox.Controls.Add(Me.Label23)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo5)
        Me.grpGroupBox.Controls.Add(Me.Label24)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo4)
        Me.grpGroupBox.Controls.Add(Me.Label25)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo3)
        Me.grpGroupBox.Controls.Add(Me.Label26)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo2)
        Me.grpGroupBox.Controls.Add(Me.Label27)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom2)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationTo1)
        Me.grpGroupBox.Controls.Add(Me.Label28)
        Me.grpGroupBox.Controls.Add(Me.Label29)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocationFrom1)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo7)
        Me.grpGroupBox.Controls.Add(Me.Label21)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo6)
        Me.grpGroupBox.Controls.Add(Me.Label20)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo5)
        Me.grpGroupBox.Controls.Add(Me.Label19)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo4)
        Me.grpGroupBox.Controls.Add(Me.Label18)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo3)
        Me.grpGroupBox.Controls.Add(Me.Label17)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo2)
        Me.grpGroupBox.Controls.Add(Me.Label16)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom2)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionTo1)
        Me.grpGroupBox.Controls.Add(Me.Label15)
        Me.grpGroupBox.Controls.Add(Me.Label14)
        Me.grpGroupBox.Controls.Add(Me.qtxtFunctionFrom1)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo10)
        Me.grpGroupBox.Controls.Add(Me.Label9)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom10)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo9)
        Me.grpGroupBox.Controls.Add(Me.Label10)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom9)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo8)
        Me.grpGroupBox.Controls.Add(Me.Label11)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom8)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo7)
        Me.grpGroupBox.Controls.Add(Me.Label12)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom7)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo6)
        Me.grpGroupBox.Controls.Add(Me.Label13)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom6)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo5)
        Me.grpGroupBox.Controls.Add(Me.Label8)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom5)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo4)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom4)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo3)
        Me.grpGroupBox.Controls.Add(Me.Label5)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom3)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo2)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom2)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatTo1)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.qtxtCatFrom1)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qcmbPrimarySort2)
        Me.grpGroupBox.Controls.Add(Me.qcmbPrimarySort3)
        Me.grpGroupBox.Controls.Add(Me.qcmbPrimarySort4)
        Me.grpGroupBox.Controls.Add(Me.qcmbPrimarySort5)
        Me.grpGroupBox.Controls.Add(Me.qcmbPrimarySort6)
        Me.grpGroupBox.Controls.Add(Me.qcmbPrimarySort1)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtSkipLessThan)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qdtpPeriodEnd)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(875, 452)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'btnCategorySelections
        '
        Me.btnCategorySelections.Location = New System.Drawing.Point(14, 157)
        Me.btnCategorySelections.Name = "btnCategorySelections"
        Me.btnCategorySelections.Size = New System.Drawing.Size(26, 26)
        Me.btnCategorySelections.TabIndex = 433
        Me.btnCategorySelections.UseVisualStyleBackColor = True
        '
        'qcmbOrder
        '
        Me.qcmbOrder.AssociateLabel = Nothing
        Me.qcmbOrder.AssociateLabelAutoSize = False
        Me.qcmbOrder.AssociateLabelHighlightOnFocus = False
        Me.qcmbOrder.AssociateLabelPadding = 0
        Me.qcmbOrder.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qcmbOrder.AssociateLabelText = Nothing
        Me.qcmbOrder.BackColor = System.Drawing.Color.White
        Me.qcmbOrder.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbOrder.Editable = True
        Me.qcmbOrder.FormattingEnabled = True
        Me.qcmbOrder.GrowOnGotFocus = False
        Me.qcmbOrder.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
        Me.qcmbOrder.HasAssociateLabel = False
        Me.qcmbOrder.IsMasterFile = False
        Me.qcmbOrder.Location = New System.Drawing.Point(124, 121)
        Me.qcmbOrder.Name = "qcmbOrder"
        Me.qcmbOrder.Size = New System.Drawing.Size(87, 21)
        Me.qcmbOrder.TabIndex = 431
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(33, 124)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(85, 13)
        Me.Label65.TabIndex = 432
        Me.Label65.Text = "Order Assets By:"
        '
        'btnLocationSelections
        '
        Me.btnLocationSelections.Location = New System.Drawing.Point(14, 220)
        Me.btnLocationSelections.Name = "btnLocationSelections"
        Me.btnLocationSelections.Size = New System.Drawing.Size(26, 26)
        Me.btnLocationSelections.TabIndex = 430
        Me.btnLocationSelections.UseVisualStyleBackColor = True
        '
        'qtxtFederalTo8
        '
        Me.qtxtFederalTo8.AllowNegativeNumbers = False
        Me.qtxtFederalTo8.AssociateLabel = Nothing
        Me.qtxtFederalTo8.AssociateLabelAutoSize = False
        Me.qtxtFederalTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo8.AssociateLabelPadding = 0
        Me.qtxtFederalTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo8.AssociateLabelText = Nothing
        Me.qtxtFederalTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo8.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo8.Editable = True
        Me.qtxtFederalTo8.EnforceLowerCase = False
        Me.qtxtFederalTo8.EnforceNormalCase = False
        Me.qtxtFederalTo8.EnforceUpperCase = False
        Me.qtxtFederalTo8.HasAssociateLabel = False
        Me.qtxtFederalTo8.Location = New System.Drawing.Point(544, 411)
        Me.qtxtFederalTo8.MaxLength = 8
        Me.qtxtFederalTo8.MoneyPrecision = 2
        Me.qtxtFederalTo8.Name = "qtxtFederalTo8"
        Me.qtxtFederalTo8.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo8.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo8.StripTabsFromClipboardText = True
        Me.qtxtFederalTo8.TabIndex = 118
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(536, 414)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(10, 13)
        Me.Label56.TabIndex = 429
        Me.Label56.Text = "-"
        '
        'qtxtFederalFrom8
        '
        Me.qtxtFederalFrom8.AllowNegativeNumbers = False
        Me.qtxtFederalFrom8.AssociateLabel = Nothing
        Me.qtxtFederalFrom8.AssociateLabelAutoSize = False
        Me.qtxtFederalFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalFrom8.AssociateLabelPadding = 0
        Me.qtxtFederalFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalFrom8.AssociateLabelText = Nothing
        Me.qtxtFederalFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalFrom8.ChangeBackColorOnFocus = True
        Me.qtxtFederalFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalFrom8.Editable = True
        Me.qtxtFederalFrom8.EnforceLowerCase = False
        Me.qtxtFederalFrom8.EnforceNormalCase = False
        Me.qtxtFederalFrom8.EnforceUpperCase = False
        Me.qtxtFederalFrom8.HasAssociateLabel = False
        Me.qtxtFederalFrom8.Location = New System.Drawing.Point(484, 411)
        Me.qtxtFederalFrom8.MaxLength = 8
        Me.qtxtFederalFrom8.MoneyPrecision = 2
        Me.qtxtFederalFrom8.Name = "qtxtFederalFrom8"
        Me.qtxtFederalFrom8.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalFrom8.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalFrom8.StripTabsFromClipboardText = True
        Me.qtxtFederalFrom8.TabIndex = 117
        '
        'qtxtFederalTo7
        '
        Me.qtxtFederalTo7.AllowNegativeNumbers = False
        Me.qtxtFederalTo7.AssociateLabel = Nothing
        Me.qtxtFederalTo7.AssociateLabelAutoSize = False
        Me.qtxtFederalTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo7.AssociateLabelPadding = 0
        Me.qtxtFederalTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo7.AssociateLabelText = Nothing
        Me.qtxtFederalTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo7.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo7.Editable = True
        Me.qtxtFederalTo7.EnforceLowerCase = False
        Me.qtxtFederalTo7.EnforceNormalCase = False
        Me.qtxtFederalTo7.EnforceUpperCase = False
        Me.qtxtFederalTo7.HasAssociateLabel = False
        Me.qtxtFederalTo7.Location = New System.Drawing.Point(424, 411)
        Me.qtxtFederalTo7.MaxLength = 8
        Me.qtxtFederalTo7.MoneyPrecision = 2
        Me.qtxtFederalTo7.Name = "qtxtFederalTo7"
        Me.qtxtFederalTo7.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo7.StripTabsFromClipboardText = True
        Me.qtxtFederalTo7.TabIndex = 116
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(416, 414)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(10, 13)
        Me.Label57.TabIndex = 426
        Me.Label57.Text = "-"
        '
        'qtxtFederalFrom7
        '
        Me.qtxtFederalFrom7.AllowNegativeNumbers = False
        Me.qtxtFederalFrom7.AssociateLabel = Nothing
        Me.qtxtFederalFrom7.AssociateLabelAutoSize = False
        Me.qtxtFederalFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalFrom7.AssociateLabelPadding = 0
        Me.qtxtFederalFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalFrom7.AssociateLabelText = Nothing
        Me.qtxtFederalFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalFrom7.ChangeBackColorOnFocus = True
        Me.qtxtFederalFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalFrom7.Editable = True
        Me.qtxtFederalFrom7.EnforceLowerCase = False
        Me.qtxtFederalFrom7.EnforceNormalCase = False
        Me.qtxtFederalFrom7.EnforceUpperCase = False
        Me.qtxtFederalFrom7.HasAssociateLabel = False
        Me.qtxtFederalFrom7.Location = New System.Drawing.Point(364, 411)
        Me.qtxtFederalFrom7.MaxLength = 8
        Me.qtxtFederalFrom7.MoneyPrecision = 2
        Me.qtxtFederalFrom7.Name = "qtxtFederalFrom7"
        Me.qtxtFederalFrom7.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalFrom7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalFrom7.StripTabsFromClipboardText = True
        Me.qtxtFederalFrom7.TabIndex = 115
        '
        'qtxtFederalTo6
        '
        Me.qtxtFederalTo6.AllowNegativeNumbers = False
        Me.qtxtFederalTo6.AssociateLabel = Nothing
        Me.qtxtFederalTo6.AssociateLabelAutoSize = False
        Me.qtxtFederalTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo6.AssociateLabelPadding = 0
        Me.qtxtFederalTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo6.AssociateLabelText = Nothing
        Me.qtxtFederalTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo6.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo6.Editable = True
        Me.qtxtFederalTo6.EnforceLowerCase = False
        Me.qtxtFederalTo6.EnforceNormalCase = False
        Me.qtxtFederalTo6.EnforceUpperCase = False
        Me.qtxtFederalTo6.HasAssociateLabel = False
        Me.qtxtFederalTo6.Location = New System.Drawing.Point(304, 411)
        Me.qtxtFederalTo6.MaxLength = 8
        Me.qtxtFederalTo6.MoneyPrecision = 2
        Me.qtxtFederalTo6.Name = "qtxtFederalTo6"
        Me.qtxtFederalTo6.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo6.StripTabsFromClipboardText = True
        Me.qtxtFederalTo6.TabIndex = 114
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(296, 414)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(10, 13)
        Me.Label58.TabIndex = 423
        Me.Label58.Text = "-"
        '
        'qtxtFederalFrom6
        '
        Me.qtxtFederalFrom6.AllowNegativeNumbers = False
        Me.qtxtFederalFrom6.AssociateLabel = Nothing
        Me.qtxtFederalFrom6.AssociateLabelAutoSize = False
        Me.qtxtFederalFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalFrom6.AssociateLabelPadding = 0
        Me.qtxtFederalFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalFrom6.AssociateLabelText = Nothing
        Me.qtxtFederalFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalFrom6.ChangeBackColorOnFocus = True
        Me.qtxtFederalFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalFrom6.Editable = True
        Me.qtxtFederalFrom6.EnforceLowerCase = False
        Me.qtxtFederalFrom6.EnforceNormalCase = False
        Me.qtxtFederalFrom6.EnforceUpperCase = False
        Me.qtxtFederalFrom6.HasAssociateLabel = False
        Me.qtxtFederalFrom6.Location = New System.Drawing.Point(244, 411)
        Me.qtxtFederalFrom6.MaxLength = 8
        Me.qtxtFederalFrom6.MoneyPrecision = 2
        Me.qtxtFederalFrom6.Name = "qtxtFederalFrom6"
        Me.qtxtFederalFrom6.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalFrom6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalFrom6.StripTabsFromClipboardText = True
        Me.qtxtFederalFrom6.TabIndex = 113
        '
        'qtxtFederalTo5
        '
        Me.qtxtFederalTo5.AllowNegativeNumbers = False
        Me.qtxtFederalTo5.AssociateLabel = Nothing
        Me.qtxtFederalTo5.AssociateLabelAutoSize = False
        Me.qtxtFederalTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo5.AssociateLabelPadding = 0
        Me.qtxtFederalTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo5.AssociateLabelText = Nothing
        Me.qtxtFederalTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo5.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo5.Editable = True
        Me.qtxtFederalTo5.EnforceLowerCase = False
        Me.qtxtFederalTo5.EnforceNormalCase = False
        Me.qtxtFederalTo5.EnforceUpperCase = False
        Me.qtxtFederalTo5.HasAssociateLabel = False
        Me.qtxtFederalTo5.Location = New System.Drawing.Point(184, 411)
        Me.qtxtFederalTo5.MaxLength = 8
        Me.qtxtFederalTo5.MoneyPrecision = 2
        Me.qtxtFederalTo5.Name = "qtxtFederalTo5"
        Me.qtxtFederalTo5.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo5.StripTabsFromClipboardText = True
        Me.qtxtFederalTo5.TabIndex = 112
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(176, 414)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(10, 13)
        Me.Label59.TabIndex = 420
        Me.Label59.Text = "-"
        '
        'qtxtFederalFrom5
        '
        Me.qtxtFederalFrom5.AllowNegativeNumbers = False
        Me.qtxtFederalFrom5.AssociateLabel = Nothing
        Me.qtxtFederalFrom5.AssociateLabelAutoSize = False
        Me.qtxtFederalFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalFrom5.AssociateLabelPadding = 0
        Me.qtxtFederalFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalFrom5.AssociateLabelText = Nothing
        Me.qtxtFederalFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalFrom5.ChangeBackColorOnFocus = True
        Me.qtxtFederalFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalFrom5.Editable = True
        Me.qtxtFederalFrom5.EnforceLowerCase = False
        Me.qtxtFederalFrom5.EnforceNormalCase = False
        Me.qtxtFederalFrom5.EnforceUpperCase = False
        Me.qtxtFederalFrom5.HasAssociateLabel = False
        Me.qtxtFederalFrom5.Location = New System.Drawing.Point(124, 411)
        Me.qtxtFederalFrom5.MaxLength = 8
        Me.qtxtFederalFrom5.MoneyPrecision = 2
        Me.qtxtFederalFrom5.Name = "qtxtFederalFrom5"
        Me.qtxtFederalFrom5.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalFrom5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalFrom5.StripTabsFromClipboardText = True
        Me.qtxtFederalFrom5.TabIndex = 111
        '
        'qtxtFederalTo4
        '
        Me.qtxtFederalTo4.AllowNegativeNumbers = False
        Me.qtxtFederalTo4.AssociateLabel = Nothing
        Me.qtxtFederalTo4.AssociateLabelAutoSize = False
        Me.qtxtFederalTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo4.AssociateLabelPadding = 0
        Me.qtxtFederalTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo4.AssociateLabelText = Nothing
        Me.qtxtFederalTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo4.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo4.Editable = True
        Me.qtxtFederalTo4.EnforceLowerCase = False
        Me.qtxtFederalTo4.EnforceNormalCase = False
        Me.qtxtFederalTo4.EnforceUpperCase = False
        Me.qtxtFederalTo4.HasAssociateLabel = False
        Me.qtxtFederalTo4.Location = New System.Drawing.Point(544, 385)
        Me.qtxtFederalTo4.MaxLength = 8
        Me.qtxtFederalTo4.MoneyPrecision = 2
        Me.qtxtFederalTo4.Name = "qtxtFederalTo4"
        Me.qtxtFederalTo4.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo4.StripTabsFromClipboardText = True
        Me.qtxtFederalTo4.TabIndex = 110
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(536, 388)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(10, 13)
        Me.Label60.TabIndex = 417
        Me.Label60.Text = "-"
        '
        'qtxtFederalFrom4
        '
        Me.qtxtFederalFrom4.AllowNegativeNumbers = False
        Me.qtxtFederalFrom4.AssociateLabel = Nothing
        Me.qtxtFederalFrom4.AssociateLabelAutoSize = False
        Me.qtxtFederalFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalFrom4.AssociateLabelPadding = 0
        Me.qtxtFederalFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalFrom4.AssociateLabelText = Nothing
        Me.qtxtFederalFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalFrom4.ChangeBackColorOnFocus = True
        Me.qtxtFederalFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalFrom4.Editable = True
        Me.qtxtFederalFrom4.EnforceLowerCase = False
        Me.qtxtFederalFrom4.EnforceNormalCase = False
        Me.qtxtFederalFrom4.EnforceUpperCase = False
        Me.qtxtFederalFrom4.HasAssociateLabel = False
        Me.qtxtFederalFrom4.Location = New System.Drawing.Point(484, 385)
        Me.qtxtFederalFrom4.MaxLength = 8
        Me.qtxtFederalFrom4.MoneyPrecision = 2
        Me.qtxtFederalFrom4.Name = "qtxtFederalFrom4"
        Me.qtxtFederalFrom4.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalFrom4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalFrom4.StripTabsFromClipboardText = True
        Me.qtxtFederalFrom4.TabIndex = 109
        '
        'qtxtFederalTo3
        '
        Me.qtxtFederalTo3.AllowNegativeNumbers = False
        Me.qtxtFederalTo3.AssociateLabel = Nothing
        Me.qtxtFederalTo3.AssociateLabelAutoSize = False
        Me.qtxtFederalTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo3.AssociateLabelPadding = 0
        Me.qtxtFederalTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo3.AssociateLabelText = Nothing
        Me.qtxtFederalTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo3.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo3.Editable = True
        Me.qtxtFederalTo3.EnforceLowerCase = False
        Me.qtxtFederalTo3.EnforceNormalCase = False
        Me.qtxtFederalTo3.EnforceUpperCase = False
        Me.qtxtFederalTo3.HasAssociateLabel = False
        Me.qtxtFederalTo3.Location = New System.Drawing.Point(424, 385)
        Me.qtxtFederalTo3.MaxLength = 8
        Me.qtxtFederalTo3.MoneyPrecision = 2
        Me.qtxtFederalTo3.Name = "qtxtFederalTo3"
        Me.qtxtFederalTo3.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo3.StripTabsFromClipboardText = True
        Me.qtxtFederalTo3.TabIndex = 108
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(416, 388)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(10, 13)
        Me.Label61.TabIndex = 414
        Me.Label61.Text = "-"
        '
        'qtxtFederalFrom3
        '
        Me.qtxtFederalFrom3.AllowNegativeNumbers = False
        Me.qtxtFederalFrom3.AssociateLabel = Nothing
        Me.qtxtFederalFrom3.AssociateLabelAutoSize = False
        Me.qtxtFederalFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalFrom3.AssociateLabelPadding = 0
        Me.qtxtFederalFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalFrom3.AssociateLabelText = Nothing
        Me.qtxtFederalFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalFrom3.ChangeBackColorOnFocus = True
        Me.qtxtFederalFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalFrom3.Editable = True
        Me.qtxtFederalFrom3.EnforceLowerCase = False
        Me.qtxtFederalFrom3.EnforceNormalCase = False
        Me.qtxtFederalFrom3.EnforceUpperCase = False
        Me.qtxtFederalFrom3.HasAssociateLabel = False
        Me.qtxtFederalFrom3.Location = New System.Drawing.Point(364, 385)
        Me.qtxtFederalFrom3.MaxLength = 8
        Me.qtxtFederalFrom3.MoneyPrecision = 2
        Me.qtxtFederalFrom3.Name = "qtxtFederalFrom3"
        Me.qtxtFederalFrom3.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalFrom3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalFrom3.StripTabsFromClipboardText = True
        Me.qtxtFederalFrom3.TabIndex = 107
        '
        'qtxtFederalTo2
        '
        Me.qtxtFederalTo2.AllowNegativeNumbers = False
        Me.qtxtFederalTo2.AssociateLabel = Nothing
        Me.qtxtFederalTo2.AssociateLabelAutoSize = False
        Me.qtxtFederalTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederalTo2.AssociateLabelPadding = 0
        Me.qtxtFederalTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTop
        Me.qtxtFederalTo2.AssociateLabelText = Nothing
        Me.qtxtFederalTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederalTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederalTo2.ChangeBackColorOnFocus = True
        Me.qtxtFederalTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllText
        Me.qtxtFederalTo2.Editable = True
        Me.qtxtFederalTo2.EnforceLowerCase = False
        Me.qtxtFederalTo2.EnforceNormalCase = False
        Me.qtxtFederalTo2.EnforceUpperCase = False
        Me.qtxtFederalTo2.HasAssociateLabel = False
        Me.qtxtFederalTo2.Location = New System.Drawing.Point(304, 385)
        Me.qtxtFederalTo2.MaxLength = 8
        Me.qtxtFederalTo2.MoneyPrecision = 2
        Me.qtxtFederalTo2.Name = "qtxtFederalTo2"
        Me.qtxtFederalTo2.Size = New System.Drawing.Size(54, 20)
        Me.qtxtFederalTo2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFederalTo2.StripTabsFromClipboardText = True
        Me.qtxtFederalTo2.TabIndex = 106
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
