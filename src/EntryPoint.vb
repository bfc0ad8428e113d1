Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.FASSET
Imports TELTANORSystem.Databases.GLDSYS

''' <summary>
''' The program's start: sign in, connect the callbacks and the proxy, load the master files, set
''' up security, then run the main window.
''' </summary>
Public Module EntryPoint

    ''' <summary>
    ''' Set only after StartUp succeeds, so nothing that runs inside StartUp can use the main
    ''' window.
    ''' </summary>
    Public _mainForm As frmMain
    ''' <summary>The report form that is open: the default instance, which every Send reads.</summary>
    Public _ReportForm As frmReport
    ''' <summary>
    ''' Built on _SCB in StartUp, so every reply to a request sent through this proxy reaches _SCB's
    ''' handlers.
    ''' </summary>
    Public _MySocketProxy As TELTANORSocketProxy
    Public _SocketProxyJobMenu As TELTANORSocketProxy
    ''' <summary>
    ''' _SCBJobMenu is handed to TELTANORStartup.CallBack, and frmReport attaches ProcessReport and
    ''' HandleTimeout to its events.
    ''' </summary>
    Public _SCB As MySocketCallBack
    Public _SCBJobMenu As MySocketCallBack
    Public _HRSCB As MySocketCallBack
    ''' <summary>
    ''' Two String columns, No and Name, holding only the signed-in user's district's rows, as
    ''' filled by LoadMasterFiles.
    ''' </summary>
    Public _dtFassetSite As DataTable
    Public _dtFassetCategory As DataTable
    ''' <summary>
    ''' Points at the same dictionary object as _FieldMasterDictionary, not at a copy of it.
    ''' </summary>
    Public _SortDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public IsDevMode As Boolean = False
    ''' <summary>
    ''' Set True by frmReport.ProcessReport when a job-launch reply (command 03, option 00) arrives,
    ''' whether the launch worked or failed.
    ''' </summary>
    Public booServerResponse As Boolean

    ''' <summary>The job script window: the default instance that Submit clears.</summary>
    Public ReadOnly Property JobScriptForm As frmJobScript
        Get
            ' The My.Forms default instance, so every caller works on one shared window.
            Return My.Forms.frmJobScript
        End Get
    End Property

    Public Sub Main()
        ' Must run before any form is created, or the forms draw without visual styles.
        Application.EnableVisualStyles()
        ' When StartUp fails, Main returns before the message loop starts, so the program ends
        ' after the message.
        If Not StartUp() Then
            MsgBox("Sign-in failed: no session could be read.", MsgBoxStyle.Critical, TELTANORGlobal.ApplicationFriendlyName)
            Return
        End If
        _mainForm = New frmMain()
        Application.Run(_mainForm)
    End Sub

    ''' <summary>Everything before the main window; False when the sign-in fails.</summary>
    Public Function StartUp() As Boolean
        ' Sign-in comes first because the later steps read the session's district number and year.
        If Not SignIn.Run() Then Return False
        _SCB = New MySocketCallBack()
        _SCBJobMenu = New MySocketCallBack()
        _HRSCB = New MySocketCallBack()
        _MySocketProxy = New TELTANORSocketProxy(_SCB)
        TELTANORStartup.CallBack = _SCBJobMenu
        ' Both steps finish before the main window loads, and that window resolves menu security
        ' in LoadOptions.
        LoadMasterFiles()
        SystemSecurityManager.InitSystemSecurity()
        Return True
    End Function

    Public Sub LoadMasterFiles()
        _FASSETSiteDictionary = RetrieveMasterFile(Of SITE)()
        _FASSETCategoryDictionary = RetrieveMasterFile(Of CATEGORY)()
        _FASSETBuildingDictionary = RetrieveMasterFile(Of M_BUILDING)()
        _FASSETRoomDictionary = RetrieveMasterFile(Of M_ROOM)()
        _FASSETInvSetDictionary = RetrieveMasterFile(Of M_INV_SET)()
        _FASSETDispReasonDictionary = RetrieveMasterFile(Of DISP_REASON)()
        _FASSETAssetTypeDictionary = RetrieveMasterFile(Of ASSET_TYPE)()
        _FieldMasterDictionary = RetrieveMasterFile(Of M_FIELD_MASTER)()
        ' This alias must be set after the field master load above, or it would hold the
        ' dictionary's earlier value.
        _SortDictionary = _FieldMasterDictionary
        _GLDSYSDistrictDictionary = RetrieveMasterFile(Of DISTRICT)()
        dctDistrict = _GLDSYSDistrictDictionary
        ' When no district matches the user's number and year, CurrentDistRecord keeps whatever
        ' value it held before.
        Dim district As DISTRICT? = GetGLDSYSDistrictObject(TELTANORClass.UserDiNo, TELTANORClass.UserYear)
        If district.HasValue Then CurrentDistRecord = district.Value

        _dtM_Field_Master = New DataTable("M_FIELD_MASTER")
        For Each col As String In {"FieldId", "FieldMnemonic", "FieldNameShort", "FieldName", "Description"}
            _dtM_Field_Master.Columns.Add(col)
        Next
        For Each fm As M_FIELD_MASTER In _FieldMasterDictionary.Values
            ' Description joins the mnemonic and the name, so mnemonic "ABC" with name "Asset
            ' Cost" gives "ABC - Asset Cost".
            _dtM_Field_Master.Rows.Add(fm.FieldId, fm.FieldMnemonic, fm.FieldNameShort, fm.FieldName, fm.FieldMnemonic & " - " & fm.FieldName)
        Next

        _dtFassetSite = NoNameTable()
        For Each s As SITE In _FASSETSiteDictionary.Values
            ' Records of other districts are skipped, so the table lists only the user's sites.
            If s.DiNo = TELTANORClass.UserDiNo Then _dtFassetSite.Rows.Add(s.No, s.Name)
        Next
        _dtFassetCategory = NoNameTable()
        For Each c As CATEGORY In _FASSETCategoryDictionary.Values
            If c.DiNo = TELTANORClass.UserDiNo Then _dtFassetCategory.Rows.Add(c.No, c.Name)
        Next
    End Sub

    Private Function NoNameTable() As DataTable
        ' A new table on each call keeps the site and category tables separate, and the untyped
        ' columns hold strings.
        Dim dt As New DataTable()
        dt.Columns.Add("No")
        dt.Columns.Add("Name")
        Return dt
    End Function

End Module
