' Loads per-user security control strings, keyed by short codes, into one shared dictionary, and
' exposes each string through a nested class that parses it into typed flags. The outer shared
' constructor fills three entries itself: the combined district map under CHGDIS, plus CHGFY and
' WARAPH. Each nested USERSEC_ class parses its own entry once, in its shared constructor, the
' first time it is touched, and keeps the results in shared fields for the rest of the process.
' UsersecString reads the live dictionary entry, while the parsed flags keep what was parsed at
' first touch. IsDistrictAllowed reads the district map, in which character n (1-based) answers
' for district n.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase

Public NotInheritable Class UserSecurityManager

    ''' <summary>
    ''' Holds every control string, keyed by the constants below. Each nested class reads its entry
    ''' only once, so replacing or editing this dictionary later does not re-parse classes that have
    ''' already run.
    ''' </summary>
    Friend Shared _SecuritySettings As New Dictionary(Of String, String)

    ''' <summary>
    ''' Each constant doubles as a dictionary key, and for CHGDIS0, CHGDIS1, CHGFY and WARAPH it is
    ''' also the code passed to ProcessRequestForUSERSEC.
    ''' </summary>
    Friend Const CHGDIS0 As String = "CHGDIS0"
    Friend Const CHGDIS1 As String = "CHGDIS1"
    ''' <summary>
    ''' CHGDIS is never fetched itself. It names the 100-character map that GetBaseUsersecs builds
    ''' from the CHGDIS0 and CHGDIS1 halves.
    ''' </summary>
    Friend Const CHGDIS As String = "CHGDIS"
    Friend Const CHGFY As String = "CHGFY"
    Friend Const EMPMASK As String = "EMPMASK"
    Friend Const GUIEMPID As String = "GUIEMPID"
    Friend Const GETEMX As String = "GETEMX"
    Friend Const APYUTX As String = "APYUTX"
    Friend Const PAYCTL As String = "PAYCTL"
    Friend Const WARPYV As String = "WARPYV"
    Friend Const WARPYC As String = "WARPYC"
    Friend Const WARPYH As String = "WARPYH"
    Friend Const WARPAY As String = "WARPAY"
    Friend Const WARAPC As String = "WARAPC"
    Friend Const WARAPH As String = "WARAPH"
    Friend Const WARAPV As String = "WARAPV"
    Friend Const WRVIEW As String = "WRVIEW"

    ''' <summary>
    ''' All state is shared, so an instance carries nothing. Creating one only ensures that the
    ''' shared constructor has run.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Runs once, before the first use of any shared member. The nested classes read
    ''' SecuritySettings from their own shared constructors, which forces this one to finish first,
    ''' so the base entries exist by the time they parse.
    ''' </summary>
    Shared Sub New()
        GetBaseUsersecs()
    End Sub

    ''' <summary>
    ''' Builds the district map. Each half is trimmed and brought to 50 characters, the halves are
    ''' joined, and the user's own district is marked, before the three base entries are stored.
    ''' </summary>
    Private Shared Sub GetBaseUsersecs()
        Dim s As String = Nothing

        ' First half of the district map, covering districts 1 to 50.
        s = TELTANORClass.ProcessRequestForUSERSEC(CHGDIS0, 1, 70)
        s = Trim(s)
        ' The fixed 50-character length keeps the second half aligned, so district 51 always lands
        ' at index 50 whatever length CHGDIS0 came back with.
        s = CoreRoutines.GetFixedLengthString(s, 50, " "c, True)
        Dim sb As New StringBuilder(s)

        ' Second half, covering districts 51 to 100, processed the same way as the first.
        s = TELTANORClass.ProcessRequestForUSERSEC(CHGDIS1, 1, 70)
        s = Trim(s)
        s = CoreRoutines.GetFixedLengthString(s, 50, " "c, True)
        ' Append returns the same builder, so reassigning sb keeps the same object.
        sb = sb.Append(s)

        ' Sets the character for the user's own district to "Y", at index UserDiNo - 1; for
        ' example, UserDiNo "7" writes index 6. A non-numeric UserDiNo makes CInt throw, and 0 or
        ' a value above the map length makes the indexer throw. Either way the exception is
        ' swallowed and the map is stored unmarked.
        Try
            sb(CInt(TELTANORClass.UserDiNo) - 1) = "Y"c
        Catch ex As Exception
        End Try

        Try
            ' Only CHGDIS, CHGFY and WARAPH (ucSearch) are added here. Every other key must be in
            ' SecuritySettings before its USERSEC_ class is first touched. The Dictionary indexer throws
            ' KeyNotFoundException for a missing key, and a shared constructor that throws leaves
            ' that class unusable (TypeInitializationException) for the rest of the process.
            With SecuritySettings
                ' Dictionary.Add throws on a duplicate key. Because the three Adds share one Try,
                ' a throw here also skips CHGFY and WARAPH.
                .Add(CHGDIS, sb.ToString)
                ' CHGFY and WARAPH are stored exactly as returned, untrimmed and unpadded, so
                ' their parsers must cope with short or blank values.
                .Add(CHGFY, TELTANORClass.ProcessRequestForUSERSEC(CHGFY, 1, 70))
                .Add(WARAPH, TELTANORClass.ProcessRequestForUSERSEC(WARAPH, 1, 70))
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The setter swaps in a whole new dictionary. CHGDIS, CHGFY and WARAPH are then present only
    ''' if the new dictionary carries them, and flags that nested classes have already parsed are
    ''' not refreshed.
    ''' </summary>
    Public Shared Property SecuritySettings() As Dictionary(Of String, String)
        Get
            Return _SecuritySettings
        End Get
        Set(ByVal value As Dictionary(Of String, String))
            _SecuritySettings = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True for the user's own district. Otherwise the answer is HPYesNoToBoolean of the
    ''' map character at index theDistNo - 1. Example: with theDistNo "3" and a map starting "NNY",
    ''' Substring(2, 1) reads "Y", the same mark GetBaseUsersecs writes for the user's own district.
    ''' </summary>
    Friend Shared Function IsDistrictAllowed(ByVal theDistNo As String) As Boolean
        Dim distNo As Int32 = -1
        Dim userDistNo As Int32
        ' This lookup sits outside any Try, so a missing CHGDIS key raises KeyNotFoundException to
        ' the caller instead of returning False.
        Dim districts As String = SecuritySettings(CHGDIS)
        Dim allowed As Boolean

        Try
            ' CInt fails on an empty or non-numeric district or user number, and that path returns
            ' False. A string such as "3.6" is rounded to 4 rather than rejected.
            distNo = CInt(theDistNo)
            userDistNo = CInt(TELTANORClass.UserDiNo)
        Catch ex As Exception
            Return False
        End Try

        ' The user's own district wins even when its map character says otherwise or the map is
        ' too short to hold it.
        If distNo = userDistNo Then
            Return True
        ElseIf String.IsNullOrEmpty(districts) Then
            Try
                If distNo = userDistNo Then
                    Return True
                End If
                Return False
            Catch ex As Exception
                Return False
            End Try
        ElseIf distNo = 0 Then
            Return False
        Else
            allowed = False
            Try
                allowed = HPYesNoToBoolean(districts.Substring(distNo - 1, 1))
            Catch ex As Exception
                Return False
            End Try
            Return allowed
        End If
    End Function

#Region " USERSEC Control String Methods"

#Region " USERSEC APYUTX Structure "
    ''' <summary>
    ''' Exposes the APYUTX entry as one Boolean taken from its first character. The remaining 49
    ''' positions are not read.
    ''' </summary>
    Public NotInheritable Class USERSEC_APYUTX
        Private Sub New()
        End Sub

        ' USERSEC APYUTX Structure  - APPLY A PAID UNPAID
        ' TO A PREVIOUS PERIOD
        ' Position  Maxsize  Length    Item                   Type     Note
        '      1            1          1   APYUTXFlag       String   This can be Y or N
        '      2           49         49   RFU

#Region "Private Class Member Variables"
        ''' <summary>
        ''' Stays False when the entry is blank or Nothing, because Parse then skips the assignment.
        ''' </summary>
        Private Shared _APYUTXSwitch As Boolean = False
#End Region

#Region "Public Class Constructors"
        ''' <summary>
        ''' Parses once on first touch. Later changes to the APYUTX entry show in UsersecString but
        ''' not in APYUTXSwitch.
        ''' </summary>
        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.APYUTX))
        End Sub
#End Region

#Region " Class member access methods"


#Region "string parser stub"
        Private Shared Sub Parse(ByVal str As String)
            ' Trim turns Nothing into an empty string, so a missing value falls back to the
            ' default. A non-empty trimmed value has at least one character, so Substring(0, 1)
            ' stays inside the string.
            If Not String.IsNullOrEmpty(Trim(str)) Then
                _APYUTXSwitch = HPYesNoToBoolean(str.Substring(0, 1))
            End If

        End Sub
#End Region

        ''' <summary>
        ''' Raw text as currently held in the dictionary. It is not the parsed value and may differ
        ''' from it after the dictionary changes.
        ''' </summary>
        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.APYUTX)
            End Get
        End Property

        Public Shared ReadOnly Property APYUTXSwitch() As Boolean
            Get
                Return _APYUTXSwitch
            End Get
        End Property

#End Region

    End Class
#End Region

#Region " USERSEC CHGFY Structure"
    ''' <summary>
    ''' Turns the CHGFY entry into a change-fiscal-year right, a restrict-to-range switch and a
    ''' low/high year range. GetValidYears combines these with the logon year to produce the list of
    ''' selectable years.
    ''' </summary>
    Public NotInheritable Class USERSEC_CHGFY

        ' USERSEC CHGFY Structure  - CHANGE FISCAL YEAR
        ' Position  Maxsize  Length    Item                   Type     Note
        '      1            1          1    Authorized to change FY  Yes or No
        '      2            1          1    Restrict to Range        Yes or No
        '      3            2          2    Low Year in Range        2 digit year
        '      5           2           2    High Year in Range       2 digit year
        '      7           44         44    RFU

#Region "Private Class Member Variables"
        Private Shared _allowChange As Boolean = False
        Private Shared _restrictedRange As Boolean = True
        ''' <summary>
        ''' Shared field initializers run in textual order before the shared constructor body, so
        ''' the logon year is known before _loYear and _hiYear copy it and before Parse overwrites
        ''' them.
        ''' </summary>
        Private Shared ReadOnly _logonYear As Int32 = CInt(getFullYear(TELTANORClass.UserYear))
        ''' <summary>
        ''' With no years in the entry, the range collapses to the logon year alone.
        ''' </summary>
        Private Shared _loYear As Int32 = _logonYear
        Private Shared _hiYear As Int32 = _logonYear
#End Region

#Region " Class Constructors"
        Private Sub New()
        End Sub

        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.CHGFY))
        End Sub
#End Region

#Region "string parser stub"

        ''' <summary>
        ''' Reads positions 1–6 and stops at the first step that cannot complete. Example: "Y" alone
        ''' sets _allowChange, then Substring(1, 1) throws and the catch leaves _restrictedRange
        ''' True and both years at the logon year.
        ''' </summary>
        Private Shared Sub Parse(ByVal str As String)
            If String.IsNullOrEmpty(Trim(str)) = False Then
                Try
                    _allowChange = HPYesNoToBoolean(str.Substring(0, 1), False)
                    _restrictedRange = HPYesNoToBoolean(str.Substring(1, 1), True)
                    Dim s As String

                    s = Trim(str.Substring(2, 2))
                    ' A blank low year leaves both bounds at the logon year. A blank high year
                    ' only keeps _hiYear there, after _loYear has already been set.
                    If String.IsNullOrEmpty(s) Then Exit Sub
                    ' If getFullYear's result is not numeric, TryParse still writes 0 into the
                    ' bound instead of keeping the logon year.
                    Int32.TryParse(getFullYear(s), _loYear)

                    s = Trim(str.Substring(4, 2))
                    If String.IsNullOrEmpty(s) Then Exit Sub
                    Int32.TryParse(getFullYear(s), _hiYear)

                Catch ex As Exception
                End Try
            End If
            Return
        End Sub
#End Region

#Region " Class property methods"

        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.CHGFY)
            End Get
        End Property

        Public Shared ReadOnly Property AllowChange() As Boolean
            Get
                Return _allowChange
            End Get
        End Property

        Public Shared ReadOnly Property HiYear() As Int32
            Get
                Return _hiYear
            End Get
        End Property

        Public Shared ReadOnly Property LogonYear() As Int32
            Get
                Return _logonYear
            End Get
        End Property

        Public Shared ReadOnly Property LoYear() As Int32
            Get
                Return _loYear
            End Get
        End Property

        Public Shared ReadOnly Property RestrictedRange() As Boolean
            Get
                Return _restrictedRange
            End Get
        End Property

#End Region

#Region " Authorization methods"

        ''' <summary>
        ''' Returns year strings in three ways. Without change rights, or when the range is
        ''' inverted, the list is the logon year alone. An unrestricted user gets 100 entries.
        ''' Otherwise the list runs from LoYear to HiYear, with the logon year added if it is
        ''' missing.
        ''' </summary>
        Public Shared Function GetValidYears() As String()
            Dim ary() As String

            ' Without change rights the list is just the logon year.
            If Not AllowChange Then
                ReDim ary(0)
                ary(0) = LogonYear.ToString
                Return ary
            End If

            ' Builds one entry for each two-digit value "00" to "99", in whatever order
            ' getFullYear maps them; the logon year is not checked on this path.
            If Not RestrictedRange Then
                ReDim ary(99)
                For i As Int32 = 0 To 99
                    ary(i) = getFullYear(Format(i, "00"))
                Next
                Return ary
            End If

            ' An inverted range, for example LoYear 2010 and HiYear 2008, would give an empty
            ' loop, so the list falls back to the logon year.
            If LoYear > HiYear Then
                ReDim ary(0)
                ary(0) = LogonYear.ToString
                Return ary
            End If

            Dim iCount As Int32 = 0

            ' This first value is overwritten by the loop's first pass, which writes the same
            ' LoYear.
            ReDim ary(0)
            ary(0) = LoYear.ToString

            ' Each pass grows the array by one slot with ReDim Preserve, so the loop ends with
            ' HiYear - LoYear + 1 entries; for example, 2005 to 2008 gives 4.
            For lYear As Int32 = LoYear To HiYear
                ReDim Preserve ary(iCount)
                ary(iCount) = lYear.ToString
                iCount += 1
            Next

            ' make sure the users logon year is in the array
            ' if not, add it to the array and sort the array

            Try
                ' IndexOf compares strings, so the logon year is matched in its ToString form.
                ' Example: for the range 2005–2008 with logon year 2010, it is not found, so a
                ' fifth slot is added, since ReDim to ary.Length raises the upper bound by one.
                ' The sort then puts 2010 last.
                If Array.IndexOf(ary, _logonYear.ToString) < 0 Then
                    ReDim Preserve ary(ary.Length)
                    ary(ary.Length - 1) = _logonYear.ToString
                    ' Sorting strings of equal length made of digits gives numeric order, which
                    ' keeps the appended logon year in sequence.
                    Array.Sort(ary)
                End If
            Catch ex As Exception

            End Try

            Return ary

        End Function

#End Region

    End Class
#End Region

#Region " USERSEC WARAPC Structure"
    ''' <summary>
    ''' Parses the WARAPC entry into a read-only Y/N flag, five digit flags at positions 2–6 and
    ''' four Y/N flags at positions 11–14. Positions 7–10 are not read. CanChangeFY and
    ''' CanChangeDistrict derive from two of the digit flags, and public setters let callers
    ''' overwrite any flag afterwards.
    ''' </summary>
    Public Class USERSEC_WARAPC
        ' USERSEC WARAPC Structure  - WARANT APPROVAL OCIF INITIATED
        ' Position  Maxsize  Length    Item                       Type     Note
        '      1            1         1   read only flag                YesNo             Y means that A&F
        '                                                                        has a function
        '                                                                        that dictates
        '                                                                        that the men-
        '                                                                        nual should cr
        '                                                                        reate the war-
        '                                                                        rant
        '      2            1.        1   Can Change FY        bin              0 means can't
        '                                                              1 means can
        '      3            3         1   Can change RFU and transfer       bin
        '      4            4         1   Can transfer to another year      bin
        '      5            5         1   Som District                      bin          0 means can't
        '                                                         1 means can
        '      6            6         1   Some Fund                         bin          0 means warrant must be t
        '                                                                    the district of warrant.
        '                                                       1 means not required.
        '      7 -10        7         4     RFU                            char
        '      11           11.       1     Records have been Approved      Yes/No
        '      12           12        1     Warrants must Balance         Yes/No
        '      13           13        1     Transfers must Equal warrant  yes/no
        '      14           14        1     Reverse funds PY to CY        yes/no

#Region "Private Class Member Variables"

        ''' <summary>
        ''' All flags start as False or 0 and keep that value when the entry is blank or too short
        ''' to reach them.
        ''' </summary>
        Private Shared _isReadonly As Boolean = False
        Private Shared _yearFlag As Int32 = 0
        Private Shared _currYearTransferFlag As Int32 = 0
        Private Shared _otherYearTransferFlag As Int32 = 0
        Private Shared _districtFlag As Int32 = 0
        Private Shared _fundFlag As Int32 = 0
        Private Shared _recordsApproved As Boolean = False
        Private Shared _mustBalance As Boolean = False
        Private Shared _mustEqualWarrant As Boolean = False
        Private Shared _reversePYtoCY As Boolean = False
#End Region

        Private Sub New()
        End Sub


        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.WARAPC))
        End Sub


        ''' <summary>
        ''' Parsing stops at the first Substring that runs past the end, keeping what is already
        ''' set. Example: a 12-character string sets every field through MustBalance (index 11),
        ''' then Substring(12, 1) throws, so MustEqualWarrant and ReversePYtoCY stay False.
        ''' </summary>
        Private Shared Sub Parse(ByVal str As String)
            If Not String.IsNullOrEmpty(Trim(str)) Then
                Try
                    ' r is preloaded with each current value, but TryParse writes 0 on failure, so
                    ' a non-digit turns the flag into 0 instead of keeping the previous value.
                    ' Example: "Y1A..." gives YearFlag 1 and CurrYearTransferFlag 0.
                    Dim r = 0, s, t As String
                    IsReadonly = HPYesNoToBoolean(str.Substring(0, 1), False)
                    ' Position 2 feeds YearFlag, which CanChangeFY tests.
                    s = str.Substring(1, 1) : r = YearFlag : Int32.TryParse(s, r) : YearFlag = r
                    t = str.Substring(2, 1) : r = CurrYearTransferFlag : Int32.TryParse(t, r) : CurrYearTransferFlag = r
                    t = str.Substring(3, 1) : r = OtherYearTransferFlag : Int32.TryParse(t, r) : OtherYearTransferFlag = r
                    ' Position 5 feeds DistrictFlag, which CanChangeDistrict tests.
                    t = str.Substring(4, 1) : r = DistrictFlag : Int32.TryParse(t, r) : DistrictFlag = r
                    t = str.Substring(5, 1) : r = FundFlag : Int32.TryParse(t, r) : FundFlag = r
                    ' These four flags are read from positions 11 to 14 (indexes 10 to 13).
                    RecordsApproved = HPYesNoToBoolean(str.Substring(10, 1), False)
                    MustBalance = HPYesNoToBoolean(str.Substring(11, 1), False)
                    MustEqualWarrant = HPYesNoToBoolean(str.Substring(12, 1), False)
                    ReversePYtoCY = HPYesNoToBoolean(str.Substring(13, 1), False)
                Catch ex As Exception
                End Try
            End If
            Return
        End Sub

#Region " access methods"

        ''' <summary>
        ''' Returns the dictionary text, which setters never rewrite. After a setter runs, this
        ''' string and the flags can disagree.
        ''' </summary>
        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.WARAPC)
            End Get
        End Property

#Region " read/write properties"

        ''' <summary>
        ''' Writing these setters changes only the in-memory flags for the whole process. Nothing is
        ''' written back to SecuritySettings.
        ''' </summary>
        Public Shared Property CurrYearTransferFlag() As Int32
            Get
                Return _currYearTransferFlag
            End Get

            Set(ByVal Value As Int32)
                _currYearTransferFlag = Value
            End Set
        End Property

        Public Shared Property DistrictFlag() As Int32
            Get
                Return _districtFlag
            End Get

            Set(ByVal Value As Int32)
                _districtFlag = Value
            End Set
        End Property

        Public Shared Property FundFlag() As Int32
            Get
                Return _fundFlag
            End Get

            Set(ByVal Value As Int32)
                _fundFlag = Value
            End Set
        End Property

        Public Shared Property IsReadonly() As Boolean
            Get
                Return _isReadonly
            End Get

            Set(ByVal Value As Boolean)
                _isReadonly = Value
            End Set
        End Property

        Public Shared Property MustBalance() As Boolean
            Get
                Return _mustBalance
            End Get

            Set(ByVal Value As Boolean)
                _mustBalance = Value
            End Set
        End Property

        Public Shared Property MustEqualWarrant() As Boolean
            Get
                Return _mustEqualWarrant
            End Get

            Set(ByVal Value As Boolean)
                _mustEqualWarrant = Value
            End Set
        End Property

        Public Shared Property OtherYearTransferFlag() As Int32
            Get
                Return _otherYearTransferFlag
            End Get

            Set(ByVal Value As Int32)
                _otherYearTransferFlag = Value
            End Set
        End Property

        Public Shared Property RecordsApproved() As Boolean
            Get
                Return _recordsApproved
            End Get

            Set(ByVal Value As Boolean)
                _recordsApproved = Value
            End Set
        End Property

        Public Shared Property ReversePYtoCY() As Boolean
            Get
                Return _reversePYtoCY
            End Get

            Set(ByVal Value As Boolean)
                _reversePYtoCY = Value
            End Set
        End Property

        Public Shared Property YearFlag() As Int32
            Get
                Return _yearFlag
            End Get

            Set(ByVal Value As Int32)
                _yearFlag = Value
            End Set
        End Property

#End Region

#Region " read only properties"

        ''' <summary>
        ''' True only for a flag of exactly 1. Digits 2–9, and the 0 that TryParse leaves after a
        ''' bad character, all give False.
        ''' </summary>
        Public Shared ReadOnly Property CanChangeFY() As Boolean
            Get
                Return (YearFlag = 1)
            End Get
        End Property

        ''' <summary>
        ''' Same rule as CanChangeFY, applied to the digit at position 5.
        ''' </summary>
        Public Shared ReadOnly Property CanChangeDistrict() As Boolean
            Get
                Return (DistrictFlag = 1)
            End Get
        End Property
#End Region

#End Region

    End Class
    ' USERSEC WARAPC Structure  - WARANT APPROVAL OCIF INITIATED
#End Region


#Region " USERSEC WARAPH Structure"
    ''' <summary>
    ''' WARAPH is one of the three entries the outer constructor loads itself, so this class can be
    ''' touched without any other code filling its key first. Only the first character is read.
    ''' </summary>
    Public Class USERSEC_WARAPH

        ' USERSEC WARAPH Structure  - WARRANT APPROVAL SINGLE STEP PROCESSING
        ' Position  Maxsize  Length    Item                       Type     Note
        '      1            1         1   Can Change District       bin          0 means can't
        '                                                         1 means can
        '      2.           7.        6     UNUSED.                     Char

#Region "Private Class Member Variables"
        ''' <summary>
        ''' Left at False until the shared constructor assigns it. The comparison in Parse sets it
        ''' on every run.
        ''' </summary>
        Private Shared _CanChangeDistrict As Boolean
#End Region

#Region "Public Class Constructors"

        Private Sub New()
        End Sub

        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.WARAPH))
        End Sub

#End Region

#Region " Class member access methods"

        ''' <summary>
        ''' Position 1 equal to "1" gives True. Any other character, a blank, or an empty string
        ''' gives False.
        ''' </summary>
        Private Shared Sub Parse(ByVal str As String)
            ' parse the string

            _CanChangeDistrict = (Mid(str, 1, 1) = "1")

        End Sub

        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.WARAPH)
            End Get
        End Property

        ' -- Security functions
        Public Shared ReadOnly Property CanChangeDistrict() As Boolean
            Get
                Return _CanChangeDistrict
            End Get
        End Property

#End Region

    End Class
#End Region


#Region " USERSEC PAYCTL String"

    ''' <summary>
    ''' Stores the raw characters from PAYCTL positions 1–11 and normalizes them on read. Each
    ''' getter maps the stored text to a small fixed set, so unexpected characters come back as that
    ''' field's default. Setters accept any string without checking.
    ''' </summary>
    Public Class USERSEC_PAYCTL

        ' USERSEC PAYCTL Structure
        ' Position Length              Item                 ID    Meaning   Default
        '     1      1   Negative I-number Mode:          PN       Y/N         N
        '                    1 = Negative amounts on I-numbers 2 = Not used (Neg not allowed) 
        '     2      1   Immediate Mode:                  PI     Y/N         Y
        '                    1 = Immediate effect on next payroll 2 = Effect on subsequent payrolls
        '     3      1   FAS/FYZ                          PS       F/Z      F
        '                    1 = FAS fiscal year
        '                          = Fund Year Summer (e.g., FY85 Summer pay)
        '     4      1   PERS Buy-out Type:               PS      C/R/N   N      C=Cash       R=Refund
        '     5      1   Effect 12/77 Retirement          PS        Y/N     N
        '     6      1   Effect 125 Deductions            CM        Y/N     N
        '     7     4   Vol. Ded. # Add'l w/h            CM         text     blank or all # all employees
        '     11    1   Prev/Curr/Reissue Fiscal Year   PA      P/C   Prev  This one is a special case, as this parameter is part of the GUI for adding
        '                                                                                Subsidiary transactions. Please handle it as a special case. You can't
        '                                                                                use the TELTANORNetControl to do anything with it or update it. However,
        '                                                                                I grant that you should use the same cookie (most probably) to store
        '                                                                                its values. To get the value of the parameter you should simply pass
        '                                                                                the value in the textbox unchanged.
        '                                                                                 label name txtFY, textboxname txtFY
        ' 12     36   reserved
#Region "Private Class Member Variables"

        ''' <summary>
        ''' These initial values pass through the same getters; for example, the empty _SummerPay
        ''' reads as " " and the empty _VoluntaryDeductionNumber reads as four pad characters.
        ''' </summary>
        Private Shared _NegativeMode As String = "N"
        Private Shared _ImmediateFlag As String = "Y"
        Private Shared _SummerPay As String = ""
        Private Shared _PERSBuyout As String = "N"
        Private Shared _IncludeRetirement As String = "N"
        Private Shared _Section125Effect As String = "N"
        Private Shared _VoluntaryDeductionNumber As String = ""
        Private Shared _FiscalYearForCancel As String = ""

#End Region

#Region " Class Constructors"
        Private Sub New()
        End Sub

        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.PAYCTL))
        End Sub

#End Region

#Region " Parser Stub"

        ''' <summary>
        ''' Public, so a caller can re-parse another string. Mid returns an empty string for
        ''' positions past the end, so a short entry such as "YN" sets NegativeMode "Y" and
        ''' ImmediateFlag "N" and stores "" in the other six fields, which their getters turn into "
        ''' " or "N".
        ''' </summary>
        Public Shared Sub Parse(ByVal str As String)
            ' parse the string
            ' ''''            1         1    PN     Y/N         "
            ' ''''            2         2    PI      Y/N        N
            ' ''''            3         3    PS      F/Z        F
            ' ''''            4         4    PS      C/R/N      N
            ' ''''            5         5    PS      Y/N        "
            ' ''''            6         6    CM      Y/N        "
            ' ''''            7       10     CM       text      "
            If Not String.IsNullOrEmpty(Trim(str)) Then
                Try
                    NegativeMode = Mid(str, 1, 1)
                    ImmediateFlag = Mid(str, 2, 1)
                    SummerPay = Mid(str, 3, 1)
                    PERSBuyout = Mid(str, 4, 1)
                    IncludeRetirement = Mid(str, 5, 1)
                    Section125Effect = Mid(str, 6, 1)
                    VoluntaryDeductionNumber = Mid(str, 7, 4)
                    FiscalYearForCancel = Mid(str, 11, 1)
                Catch ex As Exception
                End Try
            End If
        End Sub
#End Region

#Region "Class property methods"

        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.PAYCTL)
            End Get
        End Property

#Region " Monthly Pay Fields"

        ''' <summary>
        ''' Only a stored "Y" reads as "Y"; any other value, including blank, reads as "N".
        ''' </summary>
        Public Shared Property NegativeMode() As String
            Get
                If _NegativeMode = "Y" Then
                    Return "Y"
                Else
                    Return "N"
                End If
            End Get

            Set(ByVal Value As String)
                _NegativeMode = Value
            End Set
        End Property

        ''' <summary>
        ''' Inverse default: only a stored "N" turns the flag off, so a blank or empty position
        ''' reads as "Y".
        ''' </summary>
        Public Shared Property ImmediateFlag() As String
            Get
                If _ImmediateFlag = "N" Then
                    Return "N"
                Else
                    Return "Y"
                End If
            End Get

            Set(ByVal Value As String)
                _ImmediateFlag = Value
            End Set
        End Property

        Public Shared Property SummerPay() As String
            Get
                ' Only "Z" passes through; F, a blank or any other character reads as a single
                ' space.
                If _SummerPay = "Z" Then
                    Return "Z"
                Else
                    'return unspecified
                    Return " "
                End If
            End Get

            Set(ByVal Value As String)
                _SummerPay = Value
            End Set
        End Property

        ''' <summary>
        ''' "C" and "R" pass through unchanged; every other value collapses to "N".
        ''' </summary>
        Public Shared Property PERSBuyout() As String
            Get
                Select Case _PERSBuyout
                    Case "C"
                        Return "C"
                    Case "R"
                        Return "R"
                    Case Else
                        'i found this to be a problem for the case
                        'when users turn off this option.
                        'the security string being returned is bogus.
                        'this relates to TFS 3962
                        Return "N"
                End Select
            End Get

            Set(ByVal Value As String)
                _PERSBuyout = Value
            End Set
        End Property

        ''' <summary>
        ''' Only a stored "Y" reads as "Y"; anything else reads as "N".
        ''' </summary>
        Public Shared Property IncludeRetirement() As String
            Get
                If _IncludeRetirement = "Y" Then
                    Return "Y"
                Else
                    Return "N"
                End If
            End Get

            Set(ByVal Value As String)
                _IncludeRetirement = Value
            End Set
        End Property

#End Region

#Region " Control Fields"
        ''' <summary>
        ''' Same rule as IncludeRetirement: "Y" passes and everything else gives "N".
        ''' </summary>
        Public Shared Property Section125Effect() As String
            Get
                If _Section125Effect = "Y" Then
                    Return "Y"
                Else
                    Return "N"
                End If
            End Get

            Set(ByVal Value As String)
                _Section125Effect = Value
            End Set
        End Property

        ''' <summary>
        ''' The stored text is trimmed and then brought back to 4 characters with the space pad
        ''' character, so surrounding blanks in positions 7–10 never change the returned width.
        ''' </summary>
        Public Shared Property VoluntaryDeductionNumber() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_VoluntaryDeductionNumber), 4, " "c, True)
            End Get

            Set(ByVal Value As String)
                _VoluntaryDeductionNumber = Value
            End Set
        End Property


        ''' <summary>
        ''' Only "C" passes through. "P", blank and any other character read as a single space.
        ''' </summary>
        Public Shared Property FiscalYearForCancel() As String
            Get
                If _FiscalYearForCancel = "C" Then
                    Return "C"
                Else
                    Return " "
                End If
            End Get

            Set(ByVal Value As String)
                _FiscalYearForCancel = Value
            End Set
        End Property

#End Region

#End Region

    End Class
#End Region

#Region " USERSEC WARPYC Structure"
    ''' <summary>
    ''' Parses the WARPYC entry into three Boolean switches, an RFU character and two sets of four
    ''' 2-character rules, each set followed by an override flag. Mid is used throughout and returns
    ''' "" past the end, so a short string leaves later fields empty instead of throwing. No Try is
    ''' needed for that reason.
    ''' </summary>
    Public Class USERSEC_WARPYC
        ' USERSEC WARPAC Structure
        ' Position  Length              Item                    ID       Meaning
        '      1        1    Restrict to logon year           N       blank = all years
        '                                                                                    N = logon year only
        '      2        1    Do retirement calculations       N       blank = no
        '                                                                                    1 = yes
        '      3        1    Update allowed                   N       0-no update to payroll file
        '                                                                                1- update allowed
        '      4        1    RFU                              A
        '      5        2    FY = FY rule 1                   A       Valid rule from
        '                                                                           198
        '      7        2    FY = FY rule 2                   A       ibid
        '      9        2    FY = FY rule 3                   A       ibid
        '     11        2    FY = FY rule 4                   A       ibid
        '     13        1    FY = FY override allowed         N       0=no override
        '                                                                                    1=override allowed
        '     14        2    FY # FY rule 1                   A       Valid rule from
        '                                                                            198
        '     16        2    FY # FY rule 2                   A       ibid
        '     18        2    FY # FY rule 3                   A       ibid
        '     20        2    FY # FY rule 4                   A       ibid
        '     22        1    FY # FY override allowed         N       0=no override
        '                                                                                    1=override allowed
        '     23       58    reserved
#Region "Private Class Member Variables"

        '
        ' constants are used to specify the length of data from the security string
        '
        Private Const _C_RFUFLAG_LEN As Int32 = 1
        ''' <summary>
        ''' Getters use these lengths to re-fix each value. The start positions in Parse are
        ''' hard-coded and must stay in step with them if a length changes.
        ''' </summary>
        Private Const _C_FY_EQ_FY_RULE1_LEN As Int32 = 2
        Private Const _C_FY_EQ_FY_RULE2_LEN As Int32 = 2
        Private Const _C_FY_EQ_FY_RULE3_LEN As Int32 = 2
        Private Const _C_FY_EQ_FY_RULE4_LEN As Int32 = 2
        Private Const _C_FY_NE_FY_RULE1_LEN As Int32 = 2
        Private Const _C_FY_NE_FY_RULE2_LEN As Int32 = 2
        Private Const _C_FY_NE_FY_RULE3_LEN As Int32 = 2
        Private Const _C_FY_NE_FY_RULE4_LEN As Int32 = 2


        ''' <summary>
        ''' Boolean fields are False and string fields are "" until a non-blank entry is parsed.
        ''' </summary>
        Private Shared _RestrictToLogonYear As Boolean
        Private Shared _DoRetirement As Boolean
        Private Shared _UpdateAllowed As Boolean
        Private Shared _RfuFlag As String = ""

        Private Shared _FY_EQ_FY_Rule1 As String = ""
        Private Shared _FY_EQ_FY_Rule2 As String = ""
        Private Shared _FY_EQ_FY_Rule3 As String = ""
        Private Shared _FY_EQ_FY_Rule4 As String = ""
        Private Shared _FY_EQ_FY_Override As Boolean
        Private Shared _FY_NE_FY_Rule1 As String = ""
        Private Shared _FY_NE_FY_Rule2 As String = ""
        Private Shared _FY_NE_FY_Rule3 As String = ""
        Private Shared _FY_NE_FY_Rule4 As String = ""
        Private Shared _FY_NE_FY_Override As Boolean
#End Region

        Private Sub New()
        End Sub

        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.WARPYC))
        End Sub

        ''' <summary>
        ''' FY = FY rule n starts at 5 + 2(n - 1) and FY # FY rule n at 14 + 2(n - 1); for example,
        ''' rule 3 starts at 9 and 18. The override flags sit right after each set, at 13 and 22.
        ''' Positions past 22 are not read.
        ''' </summary>
        Public Shared Sub Parse(ByVal str As String)
            ' parse the string
            If Not String.IsNullOrEmpty(Trim(str)) Then
                ' The second argument passed to HPYesNoToBoolean differs by field: True here and
                ' for DoRetirement, False for the remaining flags.
                RestrictToLogonYear = HPYesNoToBoolean(Mid(str, 1, 1), True)
                DoRetirement = HPYesNoToBoolean(Mid(str, 2, 1), True)
                UpdateAllowed = HPYesNoToBoolean(Mid(str, 3, 1), False)
                RfuFlag = Mid(str, 4, 1)
                FY_EQ_FY_Rule1 = Mid(str, 5, 2)
                FY_EQ_FY_Rule2 = Mid(str, 7, 2)
                FY_EQ_FY_Rule3 = Mid(str, 9, 2)
                FY_EQ_FY_Rule4 = Mid(str, 11, 2)
                FY_EQ_FY_Override = HPYesNoToBoolean(Mid(str, 13, 1), False)
                FY_NE_FY_Rule1 = Mid(str, 14, 2)
                FY_NE_FY_Rule2 = Mid(str, 16, 2)
                FY_NE_FY_Rule3 = Mid(str, 18, 2)
                FY_NE_FY_Rule4 = Mid(str, 20, 2)
                FY_NE_FY_Override = HPYesNoToBoolean(Mid(str, 22, 1), False)
            End If
        End Sub

#Region "Class property methods"

        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.WARPYC)
            End Get
        End Property

        Public Shared Property RestrictToLogonYear() As Boolean
            Get
                Return _RestrictToLogonYear

            End Get
            Set(ByVal value As Boolean)
                _RestrictToLogonYear = value
            End Set
        End Property

        Public Shared Property DoRetirement() As Boolean
            Get
                Return _DoRetirement
            End Get
            Set(ByVal value As Boolean)
                _DoRetirement = value
            End Set
        End Property

        Public Shared Property UpdateAllowed() As Boolean
            Get
                Return _UpdateAllowed
            End Get
            Set(ByVal value As Boolean)
                _UpdateAllowed = value
            End Set
        End Property

        Public Shared Property RfuFlag() As String
            Get
                ' Each string getter trims the stored value and fits it to its constant length, so
                ' a value set through the setter comes back at the field's fixed width.
                Return CoreRoutines.GetFixedLengthString(Trim(_RfuFlag), _C_RFUFLAG_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _RfuFlag = value
            End Set
        End Property

        Public Shared Property FY_EQ_FY_Rule1() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_EQ_FY_Rule1), _C_FY_EQ_FY_RULE1_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_EQ_FY_Rule1 = value
            End Set
        End Property

        Public Shared Property FY_EQ_FY_Rule2() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_EQ_FY_Rule2), _C_FY_EQ_FY_RULE2_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_EQ_FY_Rule2 = value
            End Set
        End Property

        Public Shared Property FY_EQ_FY_Rule3() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_EQ_FY_Rule3), _C_FY_EQ_FY_RULE3_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_EQ_FY_Rule3 = value
            End Set
        End Property

        Public Shared Property FY_EQ_FY_Rule4() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_EQ_FY_Rule4), _C_FY_EQ_FY_RULE4_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_EQ_FY_Rule4 = value
            End Set
        End Property

        Public Shared Property FY_EQ_FY_Override() As Boolean
            Get
                Return _FY_EQ_FY_Override
            End Get
            Set(ByVal value As Boolean)
                _FY_EQ_FY_Override = value
            End Set
        End Property

        Public Shared Property FY_NE_FY_Rule1() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_NE_FY_Rule1), _C_FY_NE_FY_RULE1_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_NE_FY_Rule1 = value
            End Set
        End Property

        Public Shared Property FY_NE_FY_Rule2() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_NE_FY_Rule2), _C_FY_NE_FY_RULE2_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_NE_FY_Rule2 = value
            End Set
        End Property

        Public Shared Property FY_NE_FY_Rule3() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_NE_FY_Rule3), _C_FY_NE_FY_RULE3_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_NE_FY_Rule3 = value
            End Set
        End Property

        Public Shared Property FY_NE_FY_Rule4() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_FY_NE_FY_Rule4), _C_FY_NE_FY_RULE4_LEN, " "c, True)
            End Get
            Set(ByVal value As String)
                _FY_NE_FY_Rule4 = value
            End Set
        End Property

        Public Shared Property FY_NE_FY_Override() As Boolean
            Get
                Return _FY_NE_FY_Override
            End Get
            Set(ByVal value As Boolean)
                _FY_NE_FY_Override = value
            End Set
        End Property

#End Region
    End Class
#End Region

#Region " USERSEC WARPYH"
    ' USERSEC WARPYH Structure  -
    ' Position  Maxsize  Length                Item                                      Type                    Values        Note
    '     1            1           1  RestrictToLogonYear_ImmediateMode     Yes/No
    '     2            1           1  SuperUser_ImmediateMode                  Yes(1)/No
    '     3            1           1  CanAddWarrant_ScheduleMode         Yes(1)/No
    '     4            1           1  RfuFlag                                           String
    '     5            2           2  DeductionScheduleForRevolvingCash_ScheduleMode   String
    '     7            4           4  VoluntaryDeductionForRevolvingCash_ScheduleMode  String
    '    11            4           4  DeltaForRevolvingCashDeduction_ScheduleMode      String
    '    15           36          36     RFU

    Public Class USERSEC_WARPYH
        ' constants used for field length from our data string
        Private Const _C_RESTRICTTOLOGONYEAR_IMMEDIATEMODE_LEN As Int32 = 1
        Private Const _C_SUPERUSER_IMMEDIATEMODE_LEN As Int32 = 1
        Private Const _C_CANADDWARRANT_SCHEDULEMODE_LEN As Int32 = 1
        Private Const _C_RFU_LEN As Int32 = 1
        Private Const _C_DEDUCTIONSCHEDULEFORREVOLVINGCASH_SCHEDULEMODE_LEN As Int32 = 2
        Private Const _C_VOLUNTARYDEDUCTIONFORREVOLVINGCASH_SCHEDULEMODE_LEN As Int32 = 4
        Private Const _C_DELTAFORREVOLVINGCASHDEDUCTION_SCHEDULEMODE_LEN As Int32 = 4

        ' class instance members
        Private Shared _RestrictToLogonYear_ImmediateMode As Boolean = True
        Private Shared _SuperUser_ImmediateMode As Boolean = False
        Private Shared _CanAddWarrant_ScheduleMode As Boolean = False
        Private Shared _Rfu As String = ""
        Private Shared _DeductionScheduleForRevolvingCash_ScheduleMode As String = ""
        Private Shared _VoluntaryDeductionForRevolvingCash_ScheduleMode As String = ""
        Private Shared _DeltaForRevolvingCashDeduction_ScheduleMode As String = ""

        Private Sub New()

        End Sub

        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.WARPYH))
        End Sub


        Public Shared ReadOnly Property RestrictToLogonYear_ImmediateMode() As Boolean
            Get
                Return _RestrictToLogonYear_ImmediateMode
            End Get
        End Property

        Public Shared ReadOnly Property SuperUser_ImmediateMode() As Boolean
            Get
                Return _SuperUser_ImmediateMode
            End Get
        End Property

        Public Shared ReadOnly Property CanAddWarrant_ScheduleMode() As Boolean
            Get
                Return _CanAddWarrant_ScheduleMode
            End Get
        End Property

        Public Shared ReadOnly Property Rfu() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_Rfu), _C_RFU_LEN, " "c, True)
            End Get
        End Property

        Public Shared ReadOnly Property DeductionScheduleForRevolvingCash_ScheduleMode() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_DeductionScheduleForRevolvingCash_ScheduleMode), _C_DEDUCTIONSCHEDULEFORREVOLVINGCASH_SCHEDULEMODE_LEN, " "c, True)
            End Get
        End Property

        Public Shared ReadOnly Property VoluntaryDeductionForRevolvingCash_ScheduleMode() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_VoluntaryDeductionForRevolvingCash_ScheduleMode), _C_VOLUNTARYDEDUCTIONFORREVOLVINGCASH_SCHEDULEMODE_LEN, " "c, True)
            End Get
        End Property

        Public Shared ReadOnly Property DeltaForRevolvingCashDeduction_ScheduleMode() As String
            Get
                Return CoreRoutines.GetFixedLengthString(Trim(_DeltaForRevolvingCashDeduction_ScheduleMode), _C_DELTAFORREVOLVINGCASHDEDUCTION_SCHEDULEMODE_LEN, " "c, True)
            End Get
        End Property

        ''' <summary>
        ''' Walks a 1-based cursor through the fields, advancing by each length constant. Field
        ''' starts are therefore 1, 2, 3, 4, 5, 7 and 11, and the cursor ends at 15. Changing one
        ''' length constant shifts every later field automatically.
        ''' </summary>
        Public Shared Sub Parse(ByVal str As String)
            If Not String.IsNullOrEmpty(Trim(str)) Then
                Dim nStrPos As Int32 = 1

                ' Even a one-character entry such as "N" runs every step. The Mid calls past the
                ' end give "", so the string fields become empty and read back as pad characters.
                _RestrictToLogonYear_ImmediateMode = HPYesNoToBoolean(Mid(str, nStrPos, _C_RESTRICTTOLOGONYEAR_IMMEDIATEMODE_LEN), True)
                nStrPos += _C_RESTRICTTOLOGONYEAR_IMMEDIATEMODE_LEN

                _SuperUser_ImmediateMode = HPYesNoToBoolean(Mid(str, nStrPos, _C_SUPERUSER_IMMEDIATEMODE_LEN), False)
                nStrPos += _C_SUPERUSER_IMMEDIATEMODE_LEN

                _CanAddWarrant_ScheduleMode = HPYesNoToBoolean(Mid(str, nStrPos, _C_CANADDWARRANT_SCHEDULEMODE_LEN), False)
                nStrPos += _C_CANADDWARRANT_SCHEDULEMODE_LEN

                _Rfu = Mid(str, nStrPos, _C_RFU_LEN)
                nStrPos += _C_RFU_LEN

                _DeductionScheduleForRevolvingCash_ScheduleMode = Mid(str, nStrPos, _C_DEDUCTIONSCHEDULEFORREVOLVINGCASH_SCHEDULEMODE_LEN)
                nStrPos += _C_DEDUCTIONSCHEDULEFORREVOLVINGCASH_SCHEDULEMODE_LEN

                _VoluntaryDeductionForRevolvingCash_ScheduleMode = Mid(str, nStrPos, _C_VOLUNTARYDEDUCTIONFORREVOLVINGCASH_SCHEDULEMODE_LEN)
                nStrPos += _C_VOLUNTARYDEDUCTIONFORREVOLVINGCASH_SCHEDULEMODE_LEN

                _DeltaForRevolvingCashDeduction_ScheduleMode = Mid(str, nStrPos, _C_DELTAFORREVOLVINGCASHDEDUCTION_SCHEDULEMODE_LEN)
                ' The final advance leaves the cursor at 15; nothing reads it afterwards.
                nStrPos += _C_DELTAFORREVOLVINGCASHDEDUCTION_SCHEDULEMODE_LEN
            End If
            Return
        End Sub

        ''' <summary>
        ''' Raw entry text. It reflects the current dictionary, not necessarily what Parse last
        ''' read.
        ''' </summary>
        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.WARPYH)
            End Get
        End Property

    End Class
#End Region

#Region " USERSEC WARPAY Structure"
    ' USERSEC WARPAY Structure
    ' Position  Length              Item                    ID        Values      Meaning
    '     1            1  Can addl warrant District          boolean     0-none
    '                                                                                                                  1-one for each district
    '     2            1  Allow cancel                          boolean       0-no cancels
    '                                                                                                                  1-cancels
    '     3            1  Allow reissues                      boolean       0-no reissues
    '                                                                                                                  1-reissues
    '     4            1  Allow hand checks                boolean       0-no hand checks
    '                                                                                                                  1-hand checks
    '     5           49  Reserved
    Public Class USERSEC_WARPAY
        Private Shared _CanChangeDistrict As Boolean
        Private Shared _AllowCancel As Boolean
        Private Shared _AllowReissue As Boolean
        Private Shared _AllowHand As Boolean

        Private Sub New()
        End Sub

        Shared Sub New()
            Parse(SecuritySettings(UserSecurityManager.WARPAY))
        End Sub

#Region "Class Security property methods"
        ''' <summary>
        ''' Public, and it writes through the public setters, so callers can re-parse or overwrite
        ''' individual flags. Short strings are handled by Mid returning "" rather than by a Try.
        ''' </summary>
        Public Shared Sub Parse(ByVal str As String)
            If Not String.IsNullOrEmpty(Trim(str)) Then
                ' parse the string
                CanChangeDistrict = HPYesNoToBoolean(Mid(str, 1, 1), False)
                AllowCancel = HPYesNoToBoolean(Mid(str, 2, 1), True)
                AllowReissue = HPYesNoToBoolean(Mid(str, 3, 1), True)
                AllowHand = HPYesNoToBoolean(Mid(str, 4, 1), True)
            End If
        End Sub

        Public Shared ReadOnly Property UsersecString() As String
            Get
                Return SecuritySettings(UserSecurityManager.WARPAY)
            End Get
        End Property

        ''' <summary>
        ''' Setters change only the shared flag for the whole process. UsersecString still returns
        ''' the original dictionary text.
        ''' </summary>
        Public Shared Property CanChangeDistrict() As Boolean
            Get
                Return _CanChangeDistrict
            End Get
            Set(ByVal value As Boolean)
                _CanChangeDistrict = value
            End Set
        End Property
        Public Shared Property AllowCancel() As Boolean
            Get
                Return _AllowCancel
            End Get
            Set(ByVal value As Boolean)
                _AllowCancel = value
            End Set
        End Property
        Public Shared Property AllowReissue() As Boolean
            Get
                Return _AllowReissue
            End Get
            Set(ByVal value As Boolean)
                _AllowReissue = value
            End Set
        End Property
        Public Shared Property AllowHand() As Boolean
            Get
                Return _AllowHand
            End Get
            Set(ByVal value As Boolean)
                _AllowHand = value
            End Set
        End Property
#End Region

    End Class
#End Region

#End Region

End Class
