Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Container for the fixed-width record types found in a server reply, the per-field display state,
''' and the shared settings object that loads, merges, reorders and saves the import column choices.
''' </summary>
Public Class ImportColumnManager

#Region "Field Type Definitions"

    ' **************************************************************
    '  PUBLIC CONSTANTS
    '  - Used with ImportColumnFieldDef.FieldType
    ' **************************************************************
    Public Const TypeAlphabetic As String = "A"
    ''' <summary>
    ''' FormatValue compares FieldType against these one-letter codes, and a field of any other type
    ''' is returned unformatted.
    ''' </summary>
    Public Const TypeDate As String = "D"
    Public Const TypeNumeric As String = "N"

    ' **************************************************************
    '  PUBLIC ENUMERATIONS
    ' **************************************************************
    Public Enum ReorderDirection
        ''' <summary>
        ''' ReorderItem refuses every direction but MoveTopOrFirst for field IDs 002 and 095.
        ''' </summary>
        MoveTopOrFirst      ' Top, First
        MoveUpOrPrevious    ' Up, Previous
        MoveDownOrNext      ' Down, Next
        MoveBottomOrLast    ' Bottom, Last
    End Enum

    ' **************************************************************
    '  FILE FORMAT STRUCTURES
    ' **************************************************************
    <Serializable()> _
    Public Class ImportColumnVersionDef

        ''' <summary>
        ''' SIZE is the width of one record of this type in characters, and the RFU filler length is
        ''' derived from it.
        ''' </summary>
        <NonSerialized()> _
        Public Const SIZE As Integer = 100

        ''' <summary>
        ''' Record layout read by New(String): type code in characters 0-3, version number in 5-7,
        ''' description in 9-99 and access flag at 100, with single separator characters at 4 and 8.
        ''' </summary>
        Public Property RecordTypeCode As String
        Public Property VersionNumber As String
        Public Property VersionDescription As String
        Public Property AccessFlag As String

        ''' <summary>
        ''' Filler that pads the record to SIZE: 100 - 41 gives 59 spaces.
        ''' </summary>
        Private Property RFU As String = Space(SIZE - 41)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Fills the fields in order from fixed positions. The first read that runs past the end of
        ''' str throws, and the empty catch keeps whatever was set before it. A 100-character string
        ''' sets the first three fields but not AccessFlag, because index 100 lies past its end.
        ''' </summary>
        Public Sub New(ByVal str As String)
            Try
                RecordTypeCode = str.Substring(0, 4)
                VersionNumber = str.Substring(5, 3)
                ' Trim drops the space padding that the fixed-width description carries.
                VersionDescription = Trim(str.Substring(9, 91))
                AccessFlag = Trim(str.Substring(ImportColumnVersionDef.SIZE, 1))
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Builds a record from separate values with no length checks, and nothing here pads them
        ''' to the field widths.
        ''' </summary>
        Public Sub New(ByVal recTypeCode As String, ByVal VersionNumber As String, ByVal VersionDescription As String, ByVal AccessFlag As String)
            RecordTypeCode = recTypeCode
            Me.VersionNumber = VersionNumber
            Me.VersionDescription = VersionDescription
            Me.AccessFlag = AccessFlag
        End Sub

        ''' <summary>
        ''' Shared entry point that ParseServerResponse uses for records whose type code is FADI.
        ''' </summary>
        Public Shared Function Parse(ByVal str As String) As ImportColumnVersionDef
            Return New ImportColumnVersionDef(str)
        End Function
    End Class

    <Serializable()> _
     Public Class ImportColumnTextRecord

        <NonSerialized()> _
        Public Const SIZE As Integer = 100

        ''' <summary>
        ''' Layout: type code in 0-3, field ID in 5-7, text from index 9 onward.
        ''' </summary>
        Public Property RecordTypeCode As String
        Public Property FieldID As String
        Public Property FieldText As String

        ''' <summary>
        ''' 100 - 50 gives 50 spaces of filler.
        ''' </summary>
        Private Property RFU As String = Space(SIZE - 50)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Type code and field ID use Substring, so a string shorter than 8 characters throws and
        ''' leaves the rest unset. The text uses Mid, which is 1-based (position 10 is index 9) and
        ''' returns what is there, or an empty string, instead of throwing when the string is short.
        ''' </summary>
        Public Sub New(ByVal str As String)
            Try
                RecordTypeCode = str.Substring(0, 4)
                FieldID = str.Substring(5, 3)
                FieldText = Trim(Mid(str, 10, 101))
            Catch ex As Exception

            End Try
        End Sub

        Public Sub New(ByVal recTypeCode As String, ByVal FieldID As String, ByVal FieldText As String)
            RecordTypeCode = recTypeCode
            Me.FieldID = FieldID
            Me.FieldText = FieldText
        End Sub

        ''' <summary>
        ''' Used by ParseServerResponse for FAIT records.
        ''' </summary>
        Public Shared Function Parse(ByVal str As String) As ImportColumnTextRecord
            Return New ImportColumnTextRecord(str)
        End Function
    End Class
    <Serializable()> _
    Public Class ImportColumnVersionTextRecord

        <NonSerialized()> _
        Public Const SIZE As Integer = 100

        ''' <summary>
        ''' Same layout as ImportColumnTextRecord, but the three characters at 5-7 are held as a
        ''' version ID.
        ''' </summary>
        Public Property RecordTypeCode As String
        Public Property VersionID As String
        Public Property FieldText As String

        Private Property RFU As String = Space(SIZE - 50)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The text runs from index 9 up to, but not including, the last character, and then loses
        ''' trailing spaces. For a 100-character record it takes indices 9 to 98, which is 90
        ''' characters. A string shorter than 10 characters makes the length negative, so Substring
        ''' throws and FieldText stays unset.
        ''' </summary>
        Public Sub New(ByVal str As String)
            Try
                RecordTypeCode = str.Substring(0, 4)
                VersionID = str.Substring(5, 3)
                FieldText = str.Substring(9, str.Length - 10).TrimEnd()
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' The FieldID parameter is stored as VersionID.
        ''' </summary>
        Public Sub New(ByVal recTypeCode As String, ByVal FieldID As String, ByVal FieldText As String)
            RecordTypeCode = recTypeCode
            Me.VersionID = FieldID
            Me.FieldText = FieldText
        End Sub

        ''' <summary>
        ''' Used by ParseServerResponse for FAVT records.
        ''' </summary>
        Public Shared Function Parse(ByVal str As String) As ImportColumnVersionTextRecord
            Return New ImportColumnVersionTextRecord(str)
        End Function
    End Class

    <Serializable()> _
    Public Class ImportColumnVersionMembership

        <NonSerialized()> _
        Public Const SIZE As Integer = 100

        ''' <summary>
        ''' Layout: type code in 0-3, version in 5-7, two-character sequence in 9-10, then up to 20
        ''' four-character slots from index 12. Each slot is a three-character field ID followed by
        ''' a one-character flag.
        ''' </summary>
        Public Property RecordTypeCode As String
        Public Property VersionNumber As String
        Public Property Sequence As String
        Public Property FieldID() As String()
        Public Property FieldRequired() As Boolean()

        ''' <summary>
        ''' 100 - 32 gives 68 spaces of filler.
        ''' </summary>
        Private Property RFU As String = Space(SIZE - 32)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Reads slots until the first one whose ID is blank, so FieldID and FieldRequired always
        ''' have equal lengths, and both stay Nothing when the first slot is blank. Example: slot 1
        ''' at Mid position 13 holding 001O and slot 2 at 17 holding 002R give IDs 001 and 002, the
        ''' first optional and the second required.
        ''' </summary>
        Public Sub New(ByVal str As String)
            Try
                RecordTypeCode = str.Substring(0, 4)
                VersionNumber = str.Substring(5, 3)
                Sequence = str.Substring(9, 2)
                ' i is the last filled index. It starts at -1 so the first slot lands at 0 after
                ' the increment.
                Dim i As Integer = -1
                ' Mid positions are 1-based, so 13 is string index 12. Each pass adds 4, giving
                ' slots at 13, 17, 21 and so on up to 89 for the twentieth.
                Dim iPos As Integer = 13
                For cnt As Integer = 1 To 20
                    ' Mid returns an empty string past the end of str, so a short record also ends
                    ' the loop here instead of throwing.
                    If Mid(str, iPos, 3).Trim = "" Then Exit For
                    i += 1
                    ' Both arrays grow by one each pass, and Array.Resize creates the array when
                    ' it is Nothing.
                    Array.Resize(FieldID, i + 1)
                    Array.Resize(FieldRequired, i + 1)
                    FieldID(i) = Mid(str, iPos, 3)
                    ' Only a literal "O" flag makes the field optional. Any other character, a
                    ' blank included, marks it required.
                    If Mid(str, iPos + 3, 1) = "O" Then
                        FieldRequired(i) = False
                    Else
                        FieldRequired(i) = True
                    End If
                    iPos = iPos + 4
                Next
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Stores the arrays as given. UpdateAdditionalData pairs FieldID and FieldRequired by
        ''' index, so they must have equal lengths.
        ''' </summary>
        Public Sub New(ByVal recTypeCode As String, ByVal VersionNumber As String, ByVal Sequence As String, ByVal FieldID() As String, ByVal FieldRequired() As Boolean)
            RecordTypeCode = recTypeCode
            Me.VersionNumber = VersionNumber
            Me.Sequence = Sequence
            Me.FieldID = FieldID
            Me.FieldRequired = FieldRequired
        End Sub

        ''' <summary>
        ''' Used by ParseServerResponse for FAVM records.
        ''' </summary>
        Public Shared Function Parse(ByVal str As String) As ImportColumnVersionMembership
            Return New ImportColumnVersionMembership(str)
        End Function
    End Class

    <Serializable()> _
    Public Class ImportColumnFieldDef
        Implements IComparable(Of ImportColumnFieldDef)
        Implements ICloneable

        <NonSerialized()> _
        Public Const SIZE As Integer = 100

        ' **************************************************************
        '  PROPERTIES
        ' **************************************************************
        Public Property Selected As Boolean
        ''' <summary>
        ''' DisplayIdx is the only key CompareTo uses, so it decides the column order that
        ''' EnabledFieldDefs returns. ReorderItem, Initialize, EnableDisableField and MergeSavedData
        ''' set it.
        ''' </summary>
        Public Property DisplayIdx As Integer

        ''' <summary>
        ''' Layout read by New(String): type code in 0-3, field ID in 5-7, short name in 9-14, name
        ''' in 16-45, four-digit length in 47-50 and one-letter type at 52.
        ''' </summary>
        Public Property RecordTypeCode As String
        Public Property FieldID As String
        Public Property FieldNameShort As String
        Public Property FieldName As String
        Public Property FieldLength As Integer
        Public Property FieldType As String

        ''' <summary>
        ''' 100 - 63 gives 37 spaces of filler.
        ''' </summary>
        Private Property RFU As String = Space(SIZE - 63)

        ''' <summary>
        ''' Backing fields that the three properties below keep consistent: a permanent field always
        ''' reads as enabled, and a disabled field never reads as displayed.
        ''' </summary>
        Private _isAdditionalField As Boolean
        Private _isDisplayed As Boolean
        Private _isEnabled As Boolean

        Public Property IsAdditionalField As Boolean
            Get
                Return _isAdditionalField
            End Get
            Set(ByVal value As Boolean)
                _isAdditionalField = value
                ' Making a field permanent stores True through IsEnabled, so it stays enabled if
                ' it is later made additional again.
                If Not value Then IsEnabled = True
            End Set
        End Property
        ''' <summary>
        ''' Reads False whenever the field is disabled, whatever _isDisplayed holds, and refuses to
        ''' store True for a disabled field. When both flags change, IsEnabled must therefore be set
        ''' first.
        ''' </summary>
        Public Property IsDisplayed As Boolean
            Get
                If Not IsEnabled Then
                    Return False
                Else
                    Return _isDisplayed
                End If
            End Get
            Set(ByVal value As Boolean)
                If Not IsEnabled Then
                    _isDisplayed = False
                Else
                    _isDisplayed = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Permanent fields report True regardless of _isEnabled.
        ''' </summary>
        Public Property IsEnabled As Boolean
            Get
                ' Permanent field definitions are always enabled
                If Not IsAdditionalField Then
                    Return True
                Else
                    Return _isEnabled
                End If
            End Get
            Set(ByVal value As Boolean)
                ' Only enable/disable additional fields
                If IsAdditionalField Then
                    ' Disabling an additional field also clears its display flag through
                    ' IsDisplayed.
                    _isEnabled = value
                    If value = False Then
                        IsDisplayed = False
                    End If
                Else
                    ' For a permanent field, any value is stored as True.
                    _isEnabled = True
                End If
            End Set
        End Property

        ''' <summary>
        ''' Set only by UpdateAdditionalData from version membership records, and never cleared
        ''' there. A required field counts as enabled for EnabledFieldDefs even when IsEnabled is
        ''' False.
        ''' </summary>
        Public Property isRequired As Boolean

        ''' <summary>
        ''' Label chosen in order: a permanent field or a required field gives "Required", then an
        ''' enabled additional field gives "Exclude", and only a disabled, optional additional field
        ''' gives "Import".
        ''' </summary>
        Public ReadOnly Property IncludeExclude As String
            Get
                If Not IsAdditionalField Then
                    Return "Required"
                ElseIf isRequired Then
                    Return "Required"
                ElseIf IsEnabled Then
                    Return "Exclude"
                Else
                    Return "Import"
                End If
            End Get
        End Property

        ' **************************************************************
        '  CONSTRUCTOR
        ' **************************************************************
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Parsed definitions arrive as optional additional fields that are disabled and hidden,
        ''' because IsAdditionalField is set while _isEnabled is still False. If CInt throws on a
        ''' non-numeric length, the catch leaves IsAdditionalField False, so the definition behaves
        ''' as a permanent, always-enabled field.
        ''' </summary>
        Public Sub New(ByVal str As String)
            Try
                RecordTypeCode = str.Substring(0, 4)
                FieldID = str.Substring(5, 3)
                FieldNameShort = Trim(str.Substring(9, 6))
                FieldName = Trim(str.Substring(16, 30))
                ' Four digits such as "0030" give a FieldLength of 30.
                FieldLength = CInt(str.Substring(47, 4))
                FieldType = str.Substring(52, 1)
                isRequired = False
                IsAdditionalField = True
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Order matters: IsAdditionalField is set before IsDisplayed. For a new additional field,
        ''' which is still disabled, the requested display flag is dropped to False, while a
        ''' permanent field keeps it.
        ''' </summary>
        Public Sub New(ByVal recTypeCode As String, ByVal fieldID As String, ByVal fieldNameshort As String, ByVal fieldName As String, ByVal fieldType As String, ByVal fieldLen As Integer, ByVal isAdditionalField As Boolean, ByVal isDisplayed As Boolean)
            RecordTypeCode = recTypeCode
            Me.FieldID = fieldID
            Me.FieldNameShort = fieldNameshort
            Me.FieldName = fieldName
            Me.FieldType = fieldType
            FieldLength = fieldLen
            Me.IsAdditionalField = isAdditionalField
            Me.IsDisplayed = isDisplayed
            Me.isRequired = False
        End Sub

        ''' <summary>
        ''' Used by ParseServerResponse for FAID records.
        ''' </summary>
        Public Shared Function Parse(ByVal str As String) As ImportColumnFieldDef
            Return New ImportColumnFieldDef(str)
        End Function

        ''' <summary>
        ''' Returns str reshaped by fieldDef.FieldType and FieldLength. An unknown type returns str
        ''' unchanged, and any exception returns the value reached so far.
        ''' </summary>
        Public Shared Function FormatValue(ByVal str As String, ByVal fieldDef As ImportColumnFieldDef, ByVal leftPadNumbers As Boolean) As String
            Dim sRet As String = str
            Try
                If fieldDef.FieldType = TypeNumeric Then
                    Dim intVal As Integer = 0
                    ' A non-integer input leaves intVal at 0, so "abc" or "" becomes "0". The
                    ' round trip also drops leading zeros and surrounding spaces, so " 007"
                    ' becomes "7".
                    Integer.TryParse(str, intVal)
                    sRet = intVal.ToString()
                    If leftPadNumbers Then
                        ' Do not left pad numbers for import
                        sRet = CoreRoutines.GetFixedLengthString(sRet, fieldDef.FieldLength, "0"c, False)
                    End If
                ElseIf fieldDef.FieldType = TypeAlphabetic Then
                    ' Text is fitted to the field length with spaces by
                    ' CoreRoutines.GetFixedLengthString.
                    sRet = CoreRoutines.GetFixedLengthString(sRet, fieldDef.FieldLength, " "c, True)
                ElseIf fieldDef.FieldType = TypeDate Then
                    sRet = CoreRoutines.GetFixedLengthString(sRet, fieldDef.FieldLength, " "c, True)
                    ' The date is first fitted to the field length, then passed through
                    ' getDateFromCCYYMMDDString and getMMDDYYYYDateFromDate.
                    sRet = getMMDDYYYYDateFromDate(getDateFromCCYYMMDDString(sRet))
                End If
            Catch ex As Exception

            End Try
            Return sRet
        End Function

        ''' <summary>
        ''' Concatenates the values with no separators. For example, field 001, enabled, displayed
        ''' and at index 4, gives "001TrueTrue4". ImportColumnFieldsInfo.ToString joins these
        ''' strings for every enabled field.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sRet As New StringBuilder()
            Try
                sRet.Append(Me.FieldID + Me.IsEnabled.ToString() + Me.IsDisplayed.ToString() + Me.DisplayIdx.ToString())
            Catch ex As Exception

            End Try
            Return sRet.ToString()
        End Function

        ''' <summary>
        ''' Orders by DisplayIdx alone, ascending, and a Nothing other sorts before this object.
        ''' Array.Sort in EnabledFieldDefs uses this comparison, and because that sort is not
        ''' stable, fields with equal DisplayIdx can come out in either order.
        ''' </summary>
        Public Function CompareTo(ByVal other As ImportColumnFieldDef) As Integer Implements System.IComparable(Of ImportColumnFieldDef).CompareTo
            If other Is Nothing Then Return 1
            Dim result As Integer = 0
            Try
                result = Me.DisplayIdx - other.DisplayIdx
            Catch ex As Exception

            End Try
            Return result
        End Function

        ''' <summary>
        ''' Memberwise copy. The fields are strings, integers and flags, so the copy's display state
        ''' can change without touching the original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Return MyClass.MemberwiseClone()
        End Function

    End Class
#End Region

    ''' <summary>
    ''' Not marked Serializable, unlike the record types above, so it is not part of the saved
    ''' settings.
    ''' </summary>
    Public Class ImportColumnErrorMessage

        Public Property TransactionNumber As String
        Public Property FieldID As String
        Public Property EditLevel As String
        Public Property EditText As String
        Public Property ErrorGiven As Boolean
        Public Property AssetNumber As String

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Layout of str: field ID in 0-2, edit level in 3-6, text in 7-86. TransactionNumber is
        ''' stored first, so it survives a short string that makes the later reads throw.
        ''' </summary>
        Public Sub New(ByVal str As String, ByVal TransactionNumber As String)
            Try
                Me.TransactionNumber = TransactionNumber
                FieldID = str.Substring(0, 3)
                EditLevel = str.Substring(3, 4)
                EditText = Trim(str.Substring(7, 80))
            Catch ex As Exception

            End Try
        End Sub

        Public Sub New(ByVal recTypeCode As String, ByVal FieldID As String, ByVal EditLevel As String, ByVal EditText As String, ByVal TransactionNumber As String)
            Me.TransactionNumber = TransactionNumber
            Me.FieldID = FieldID
            Me.EditLevel = EditLevel
            Me.EditText = EditText
        End Sub

        Public Shared Function Parse(ByVal str As String, ByVal TransactionNumber As String) As ImportColumnErrorMessage
            Return New ImportColumnErrorMessage(str, TransactionNumber)
        End Function
    End Class
    ''' <summary>
    ''' Settings object for the import columns. One shared instance, GlobalImportColumnFieldsInfo,
    ''' holds the live state, and the list, dictionary and count properties below read that instance
    ''' rather than Me, so every instance reports the same data. The shared constructor builds it
    ''' and loads the server definitions plus the saved choices, and SaveImportColumnFieldsInfo
    ''' writes them back.
    ''' </summary>
    <Serializable()> _
    Public Class ImportColumnFieldsInfo
        Implements ICloneable

        ' **************************************************************
        '  MODULE-LEVEL VARIABLES
        ' **************************************************************
        <NonSerialized()> _
        Private Shared BFormatter As New BinaryFormatter With {.Binder = New SavedSettingsBinder()}
        ''' <summary>
        ''' SerializationFolder and SaveName together name the temporary .sfi file. The folder is
        ''' recomputed before each use, and GetSavedImportColumnFieldsInfo switches SaveName by
        ''' version.
        ''' </summary>
        <NonSerialized()> _
        Private Shared SerializationFolder As String = TELTANORGlobal.TELTANORPathDataQCCUser & "\Data\"
        <NonSerialized()> _
        Private Shared SaveName As String = "FASImportColumnFieldsInfo"
        ''' <summary>
        ''' The version is shared, so setting VersionNumber on any instance changes it for all of
        ''' them. It is also the version that Reset and ResetToLastSaved pass to Initialize.
        ''' </summary>
        <NonSerialized()> _
        Private Shared _VersionNumber As String = "001"

        ' **************************************************************
        '  EVENTS
        ' **************************************************************
        <NonSerialized()> _
        Public Event RefreshNeeded(ByVal sender As Object, ByVal e As EventArgs)
        <NonSerialized()> _
        Public Event DirtyFlagChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' **************************************************************
        '  PUBLIC VARIABLES
        ' **************************************************************
        <NonSerialized()> _
        Public ErrorOccurred As Boolean
        <NonSerialized()> _
        Public ErrorDesc As String = String.Empty
        ''' <summary>
        ''' Excluded from serialization, so a deserialized instance has no permanent fields.
        ''' Initialize rebuilds them on each call.
        ''' </summary>
        <NonSerialized()> _
        Public PermanentFieldDefs() As ImportColumnFieldDef

        ''' <summary>
        ''' The one live instance, replaced only by RestoreCurrentClone.
        ''' </summary>
        <NonSerialized()> _
        Private Shared _globalImportColumnFieldsInfo As ImportColumnFieldsInfo
        ''' <summary>
        ''' Snapshot taken by CloneCurrentSettings and used by RestoreCurrentClone. It is never
        ''' saved.
        ''' </summary>
        <NonSerialized()> _
        Private _clonedImportColumnFieldsInfo As ImportColumnFieldsInfo

        ' **************************************************************
        '  CONSTRUCTOR
        ' **************************************************************
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Runs once, before the first use of any shared member, and waits on the server request
        ''' inside Initialize.
        ''' </summary>
        Shared Sub New()
            _globalImportColumnFieldsInfo = New ImportColumnFieldsInfo()
            Initialize(False, "001")
        End Sub

        ' **************************************************************
        '  PROPERTIES
        ' **************************************************************
        Public Property VersionNumber As String
            Get
                Return _VersionNumber
            End Get
            Set(ByVal value As String)
                ' Setting the version reloads everything. "003" rebuilds the default order without
                ' saved settings, and any other value merges the settings saved for that version.
                _VersionNumber = value
                Select Case _VersionNumber
                    Case "003"
                        Initialize(True, _VersionNumber)
                    Case Else
                        Initialize(False, _VersionNumber)
                End Select
            End Set
        End Property

        ''' <summary>
        ''' Record arrays filled by ParseServerResponse, one entry per received record of each type.
        ''' Each array stays Nothing when no record of its type arrived.
        ''' </summary>
        Public Property VersionRecord() As ImportColumnVersionDef()
        Public Property FieldText() As ImportColumnTextRecord()
        Public Property VersionMembership() As ImportColumnVersionMembership()
        Public Property VersionText() As ImportColumnVersionTextRecord()
        Public Property AdditionalFieldDefs() As ImportColumnFieldDef()

        ''' <summary>
        ''' The enabled list as of the last save. It is serialized with the settings and read back
        ''' by MergeSavedData, and being private, only this class sets it.
        ''' </summary>
        Private Property SavedFieldDefs() As ImportColumnFieldDef()

        ''' <summary>
        ''' Copies the permanent fields first, appends the additional fields that are enabled or
        ''' required, and sorts the whole array by DisplayIdx. Each call builds a new array, but it
        ''' holds the shared definition objects, so setting DisplayIdx on an element changes the
        ''' live state and the order of the next call. Example: Status at 0 plus enabled fields at 3
        ''' and 1 returns Status, the field at 1, then the field at 3.
        ''' </summary>
        Public ReadOnly Property EnabledFieldDefs() As ImportColumnFieldDef()
            Get
                Dim fields(GlobalImportColumnFieldsInfo.PermanentFieldDefs.Length - 1) As ImportColumnFieldDef
                Array.Copy(GlobalImportColumnFieldsInfo.PermanentFieldDefs, fields, fields.Length)
                Dim i As Integer = fields.Length
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                        If fdef.IsEnabled OrElse fdef.isRequired Then
                            Array.Resize(fields, i + 1)
                            fields(i) = fdef
                            i += 1
                        End If
                    Next
                End If
                Array.Sort(fields)
                Return fields
            End Get
        End Property
        ''' <summary>
        ''' Additional fields that are neither enabled nor required, in stored order and unsorted.
        ''' Returns Nothing, not an empty array, when there are none.
        ''' </summary>
        Public ReadOnly Property UnusedAdditionalFieldDefs() As ImportColumnFieldDef()
            Get
                Dim fields As ImportColumnFieldDef() = Nothing
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    Dim i As Integer = 0
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                        If Not fdef.IsEnabled AndAlso Not fdef.isRequired Then
                            Array.Resize(fields, i + 1)
                            fields(i) = fdef
                            i += 1
                        End If
                    Next
                End If
                Return fields
            End Get
        End Property

        ''' <summary>
        ''' Keyed by FieldID over EnabledFieldDefs. Dictionary.Add throws on a duplicate, so IDs
        ''' must be unique across the permanent and enabled additional fields.
        ''' </summary>
        Public ReadOnly Property EnabledFieldDefsDic As Dictionary(Of String, ImportColumnFieldDef)
            Get
                Dim permanentsDic As New Dictionary(Of String, ImportColumnFieldDef)
                If GlobalImportColumnFieldsInfo.EnabledFieldDefs IsNot Nothing Then
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.EnabledFieldDefs
                        permanentsDic.Add(fdef.FieldID, fdef)
                    Next
                End If
                Return permanentsDic
            End Get
        End Property

        ''' <summary>
        ''' Each call builds a new dictionary over the same definition objects, so callers can
        ''' change the entries they find through it.
        ''' </summary>
        Public ReadOnly Property AdditionalFieldDefsDic As Dictionary(Of String, ImportColumnFieldDef)
            Get
                Dim optionalsDic As New Dictionary(Of String, ImportColumnFieldDef)
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                        optionalsDic.Add(fdef.FieldID, fdef)
                    Next
                End If
                Return optionalsDic
            End Get
        End Property

        ''' <summary>
        ''' Permanent fields by FieldID, used by MergeSavedData and GetSeachFieldDefFromFieldID.
        ''' </summary>
        Public ReadOnly Property PermanentFieldDefsDic As Dictionary(Of String, ImportColumnFieldDef)
            Get
                Dim permanentsDic As New Dictionary(Of String, ImportColumnFieldDef)
                If GlobalImportColumnFieldsInfo.PermanentFieldDefs IsNot Nothing Then
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.PermanentFieldDefs
                        permanentsDic.Add(fdef.FieldID, fdef)
                    Next
                End If
                Return permanentsDic
            End Get
        End Property

        ''' <summary>
        ''' Unlike EnabledFieldDefsDic, this holds only fields whose IsEnabled is True, so a
        ''' required but disabled field is absent here.
        ''' </summary>
        Public ReadOnly Property EnabledAdditionalFieldDefsDic As Dictionary(Of String, ImportColumnFieldDef)
            Get
                Dim optionalsDic As New Dictionary(Of String, ImportColumnFieldDef)
                If GlobalImportColumnFieldsInfo.EnabledAdditionalFieldDefs IsNot Nothing Then
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.EnabledAdditionalFieldDefs
                        optionalsDic.Add(fdef.FieldID, fdef)
                    Next
                End If
                Return optionalsDic
            End Get
        End Property

        ''' <summary>
        ''' Returns Nothing, not an empty array, when no additional field is enabled.
        ''' EnabledAdditionalFieldDefs is rebuilt on each pass of the loop, in stored order.
        ''' </summary>
        Public ReadOnly Property EnabledAdditionalFieldIDs() As String()
            Get
                Dim cnt As Integer = Me.EnabledAdditionalFieldsCount
                If cnt <= 0 Then
                    Return Nothing
                End If
                Dim ids(cnt - 1) As String
                For i As Integer = 0 To cnt - 1
                    ids(i) = EnabledAdditionalFieldDefs(i).FieldID
                Next
                Return ids
            End Get
        End Property

        ''' <summary>
        ''' These counts read the global arrays and give 0 when an array is Nothing.
        ''' </summary>
        Public ReadOnly Property PermanentFieldsCount As Integer
            Get
                Dim i As Integer = 0
                If GlobalImportColumnFieldsInfo.PermanentFieldDefs IsNot Nothing Then
                    i = GlobalImportColumnFieldsInfo.PermanentFieldDefs.Length
                End If
                Return i
            End Get
        End Property

        Public ReadOnly Property AdditionalFieldsCount As Integer
            Get
                Dim i As Integer = 0
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    i = GlobalImportColumnFieldsInfo.AdditionalFieldDefs.Length
                End If
                Return i
            End Get
        End Property

        ''' <summary>
        ''' Filters on IsEnabled alone, keeps stored order without sorting, and gives Nothing when
        ''' no field matches.
        ''' </summary>
        Public ReadOnly Property EnabledAdditionalFieldDefs() As ImportColumnFieldDef()
            Get
                Dim fields As ImportColumnFieldDef() = Nothing
                Dim i As Integer = 0
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                        If fdef.IsEnabled Then
                            Array.Resize(fields, i + 1)
                            fields(i) = fdef
                            i += 1
                        End If
                    Next
                End If
                Return fields
            End Get
        End Property

        Public ReadOnly Property EnabledAdditionalFieldsCount As Integer
            Get
                Dim i As Integer = 0
                If GlobalImportColumnFieldsInfo.EnabledAdditionalFieldDefs IsNot Nothing Then
                    i = GlobalImportColumnFieldsInfo.EnabledAdditionalFieldDefs.Length
                End If
                Return i
            End Get
        End Property

        ''' <summary>
        ''' EnableDisableField reads this count after a change to place a newly enabled field last.
        ''' </summary>
        Public ReadOnly Property EnabledFieldsCount As Integer
            Get
                Dim i As Integer = 0
                If GlobalImportColumnFieldsInfo.EnabledFieldDefs IsNot Nothing Then
                    i = GlobalImportColumnFieldsInfo.EnabledFieldDefs.Length
                End If
                Return i
            End Get
        End Property

        ''' <summary>
        ''' Counts only additional fields that are neither enabled nor required.
        ''' </summary>
        Public ReadOnly Property UnusedFieldsCount As Integer
            Get
                Dim i As Integer = 0
                If GlobalImportColumnFieldsInfo.UnusedAdditionalFieldDefs IsNot Nothing Then
                    i = GlobalImportColumnFieldsInfo.UnusedAdditionalFieldDefs.Length
                End If
                Return i
            End Get
        End Property

        Public Shared Property GlobalImportColumnFieldsInfo As ImportColumnFieldsInfo
            Get
                Return _globalImportColumnFieldsInfo
            End Get
            Private Set(ByVal value As ImportColumnFieldsInfo)
                _globalImportColumnFieldsInfo = value
            End Set
        End Property

        ''' <summary>
        ''' Only the global instance's _isDirty is read or written. The private setter raises
        ''' DirtyFlagChanged from the instance it ran on, and only when the value actually changes.
        ''' </summary>
        Private _isDirty As Boolean
        Public Property IsDirty As Boolean
            Get
                Return GlobalImportColumnFieldsInfo._isDirty
            End Get
            Private Set(ByVal value As Boolean)
                If ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo._isDirty <> value Then
                    ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo._isDirty = value
                    RaiseEvent DirtyFlagChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reads the global instance's snapshot. It is the same snapshot RestoreCurrentClone uses
        ''' only when CloneCurrentSettings ran on the global instance.
        ''' </summary>
        Public ReadOnly Property ClonedSearchSettings As ImportColumnFieldsInfo
            Get
                Return GlobalImportColumnFieldsInfo._clonedImportColumnFieldsInfo
            End Get
        End Property

        ''' <summary>
        ''' Serialized with the settings. MergeSavedData treats a saved copy with RanBefore False as
        ''' the first run, then sets the flag True on the live instance.
        ''' </summary>
        Public Property RanBefore As Boolean

        ''' <summary>
        ''' Parses the server records into a new instance. When no error was reported and records
        ''' were split, it copies all five arrays onto the global instance, replacing earlier arrays
        ''' even with Nothing for a type that did not arrive. On an error it returns only the error
        ''' flag and text and leaves the global instance untouched.
        ''' </summary>
        Private Shared Function ParseServerResponse(ByVal errOccurred As Boolean, ByVal errDesc As String, ByVal str() As String, ByVal intRecSize As Integer) As ImportColumnFieldsInfo
            Dim i As ImportColumnFieldsInfo = New ImportColumnFieldsInfo()
            ' Last index used for each record type. Each starts at -1 so the first record of a
            ' type lands at 0.
            Dim iFADI, iFAVM, iFAID, iFAIT, iFAVT As Integer
            iFADI = -1 : iFAVM = -1 : iFAID = -1 : iFAIT = -1 : iFAVT = -1
            Try
                With i
                    .ErrorOccurred = errOccurred
                    .ErrorDesc = errDesc
                    If Not .ErrorOccurred Then
                        ' Assign incoming data in i structure
                        Try
                            ' SplitRecords cuts the received buffers into records of intRecSize
                            ' characters.
                            Dim strRecordInfo As String() = SplitRecords(str, intRecSize)
                            If strRecordInfo IsNot Nothing Then
                                For iIndex As Integer = 0 To UBound(strRecordInfo)
                                    ' Dispatches on the four-character type code, and records of
                                    ' any other type are skipped.
                                    Select Case Mid(strRecordInfo(iIndex), 1, 4)
                                        Case "FADI"
                                            iFADI = iFADI + 1
                                            Array.Resize(.VersionRecord, iFADI + 1)
                                            .VersionRecord(iFADI) = ImportColumnVersionDef.Parse(strRecordInfo(iIndex))
                                        Case "FAVM"
                                            iFAVM = iFAVM + 1
                                            Array.Resize(.VersionMembership, iFAVM + 1)
                                            .VersionMembership(iFAVM) = ImportColumnVersionMembership.Parse(strRecordInfo(iIndex))
                                        Case "FAID"
                                            iFAID = iFAID + 1
                                            Array.Resize(.AdditionalFieldDefs, iFAID + 1)
                                            .AdditionalFieldDefs(iFAID) = ImportColumnFieldDef.Parse(strRecordInfo(iIndex))
                                        Case "FAIT"
                                            iFAIT = iFAIT + 1
                                            Array.Resize(.FieldText, iFAIT + 1)
                                            .FieldText(iFAIT) = ImportColumnTextRecord.Parse(strRecordInfo(iIndex))
                                        Case "FAVT"
                                            iFAVT = iFAVT + 1
                                            Array.Resize(.VersionText, iFAVT + 1)
                                            .VersionText(iFAVT) = ImportColumnVersionTextRecord.Parse(strRecordInfo(iIndex))
                                    End Select
                                Next
                                GlobalImportColumnFieldsInfo.FieldText = i.FieldText
                                GlobalImportColumnFieldsInfo.AdditionalFieldDefs = i.AdditionalFieldDefs
                                GlobalImportColumnFieldsInfo.VersionMembership = i.VersionMembership
                                GlobalImportColumnFieldsInfo.VersionRecord = i.VersionRecord
                                GlobalImportColumnFieldsInfo.VersionText = i.VersionText
                            End If

                        Catch ex As Exception

                        End Try
                    End If
                End With
            Catch ex As Exception

            End Try
            ' Initialize uses the returned instance only for ErrorOccurred and ErrorDesc.
            Return i
        End Function

        ''' <summary>
        ''' Writes the whole global instance through the restricted formatter to
        ''' SerializationFolder\SaveName.sfi, then asks Windows to encrypt the file. Fields marked
        ''' NonSerialized, such as PermanentFieldDefs, the error state and the snapshot, are left
        ''' out, and every failure is swallowed.
        ''' </summary>
        Private Shared Sub Serialize()
            Dim theFile As String = Nothing
            Dim ss As FileStream = Nothing
            Try
                ' Serialize object to disk
                SerializationFolder = TELTANORGlobal.TELTANORPathDataQCCUser & "\Data\"
                theFile = SerializationFolder & SaveName & ".sfi"
                ss = File.Create(theFile)
            Catch ex As Exception
            End Try

            Try
                BFormatter.Serialize(ss, GlobalImportColumnFieldsInfo)

            Catch ex As Exception

            Finally
                Try
                    File.Encrypt(theFile)
                Catch ex As Exception
                    ' Do nothing
                Finally
                    ss.Close()
                End Try
            End Try
        End Sub

        ''' <summary>
        ''' Reads SerializationFolder\SaveName.sfi. Gives Nothing when the file is absent or its
        ''' contents fail to deserialize, including when the binder rejects a type, and a new empty
        ''' instance when the file exists but cannot be opened.
        ''' </summary>
        Private Shared Function Deserialize() As ImportColumnFieldsInfo
            SerializationFolder = TELTANORGlobal.TELTANORPathDataQCCUser & "\Data\"
            Dim theFileName As String = SerializationFolder & SaveName & ".sfi"
            Dim s As FileStream = Nothing
            ' Deserialize object from disk
            If File.Exists(theFileName) Then
                ' Open FileStream To Specified Serialization File
                Try
                    s = New FileStream(theFileName, FileMode.Open)
                Catch ex As Exception
                    Return New ImportColumnFieldsInfo()
                End Try
                Try
                    Return CType(BFormatter.Deserialize(s), ImportColumnFieldsInfo)

                Catch ex As Exception
                    Return Nothing
                Finally
                    s.Close()
                End Try
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Lets Deserialize make only the types that the saved settings hold; any other type in the
        ''' stream stops it (Deserialize then gives Nothing).
        ''' </summary>
        Private Class SavedSettingsBinder
            Inherits System.Runtime.Serialization.SerializationBinder

            Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
                For Each t As Type In {GetType(ImportColumnFieldsInfo), GetType(ImportColumnFieldDef), GetType(ImportColumnVersionDef), GetType(ImportColumnTextRecord), GetType(ImportColumnVersionMembership), GetType(ImportColumnVersionTextRecord)}
                    ' Types are matched by full name alone, and assemblyName is not checked.
                    If typeName = t.FullName Then Return t
                Next
                Throw New System.Runtime.Serialization.SerializationException("Type not allowed in saved settings: " & typeName)
            End Function
        End Class

        ''' <summary>
        ''' Rebuilds the live state in order: defines the permanent Status field, fetches the
        ''' additional definitions from the server, marks required fields for strVersion, optionally
        ''' merges saved choices, applies the default order where nothing was saved, and pins fields
        ''' 002 and 095 near the top. Any exception skips the remaining steps.
        ''' </summary>
        Private Shared Sub Initialize(ByVal reset As Boolean, Optional ByVal strVersion As String = "001")
            Try
                ' Add permanent fields definitions
                Dim permanentsFieldDefs As ImportColumnFieldDef() = {New ImportColumnFieldDef("001", "AAA", "Status", "Status", "A", 1, False, True)}
                ' -2 holds only until a later step replaces it: the default-order step gives 0
                ' when no saved order exists, and otherwise MergeSavedData copies the saved value.
                permanentsFieldDefs(0).DisplayIdx = -2
                ' Waits for the server. On success, ParseServerResponse has already put the new
                ' arrays on the global instance, so only the error state is copied below.
                Dim iFieldInfo As ImportColumnFieldsInfo = GetImportColumnAdditionalFieldsInfo()
                With GlobalImportColumnFieldsInfo
                    ' Nothing when the request timed out or no records came
                    If iFieldInfo IsNot Nothing Then
                        .ErrorDesc = iFieldInfo.ErrorDesc
                        .ErrorOccurred = iFieldInfo.ErrorOccurred
                    End If
                    .PermanentFieldDefs = permanentsFieldDefs
                    .AdditionalFieldDefs = GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                    .FieldText = GlobalImportColumnFieldsInfo.FieldText
                    .VersionMembership = GlobalImportColumnFieldsInfo.VersionMembership
                    .VersionRecord = GlobalImportColumnFieldsInfo.VersionRecord
                    .VersionText = GlobalImportColumnFieldsInfo.VersionText
                    ' Required fields are marked for strVersion before the saved choices are
                    ' merged.
                    UpdateAdditionalData(strVersion)
                End With
                If reset = False Then
                    ' Cleared so that the check below applies the default order unless
                    ' MergeSavedData finds saved definitions.
                    GlobalImportColumnFieldsInfo.SavedFieldDefs = Nothing
                    ' Retrieve saved settings
                    MergeSavedData(strVersion)
                End If
                ' Set the display index for permanent and additional fields
                ' to place the default display order
                If GlobalImportColumnFieldsInfo.SavedFieldDefs Is Nothing OrElse reset Then
                    ' Permanent Fields
                    Dim idx As Integer = 0
                    ' Default order: permanent fields get 0, 1 and so on, and the additional
                    ' fields continue the count in stored order. With the one permanent field and
                    ' three additional fields, Status gets 0 and the others 1, 2 and 3.
                    For Each fdef As ImportColumnFieldDef In permanentsFieldDefs
                        fdef.DisplayIdx = idx
                        idx += 1
                    Next

                    ' Additional Fields
                    If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                        For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                            fdef.DisplayIdx = idx
                            idx += 1
                        Next
                    End If
                End If

                ' Reorder once to move these fields to the top
                GlobalImportColumnFieldsInfo.ReorderItem("002", ReorderDirection.MoveTopOrFirst)
                ' The second move pushes the first one down. After 002 lands at position 1, moving
                ' 095 to the top raises every earlier field above 0 by one, so 095 ends at
                ' position 1 and 002 at position 2. Each move happens only if the field is enabled
                ' or required.
                GlobalImportColumnFieldsInfo.ReorderItem("095", ReorderDirection.MoveTopOrFirst)

                ' After a reset, the state stays as ReorderItem left it, dirty if a move happened.
                ' After loading saved settings, it is marked clean.
                If reset = False Then
                    ' Set the state to clean
                    GlobalImportColumnFieldsInfo.IsDirty = False
                End If

            Catch ex As Exception
            End Try
        End Sub
        ''' <summary>
        ''' For each membership record of strVersion, marks each listed additional field required
        ''' when its flag says so. It never clears isRequired, and it always returns an empty
        ''' string.
        ''' </summary>
        Private Shared Function UpdateAdditionalData(ByVal strVersion As String) As String
            If Not GlobalImportColumnFieldsInfo.AdditionalFieldDefs Is Nothing Then
                With GlobalImportColumnFieldsInfo
                    ' Set required fields
                    For iVM As Integer = 0 To UBound(.VersionMembership)
                        If .VersionMembership(iVM).VersionNumber = strVersion Then
                            For iField As Integer = 0 To UBound(.VersionMembership(iVM).FieldID)
                                For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.AdditionalFieldDefs
                                    If fdef.FieldID = .VersionMembership(iVM).FieldID(iField) Then
                                        If .VersionMembership(iVM).FieldRequired(iField) Then
                                            fdef.isRequired = True
                                        End If
                                        ' Stops at the first definition with the matching ID.
                                        Exit For
                                    End If
                                Next
                            Next
                        End If
                    Next
                End With
            End If
            Return ""
        End Function
        ''' <summary>
        ''' Copies the saved DisplayIdx, IsEnabled and IsDisplayed onto the current definitions,
        ''' matched by FieldID. Saved entries whose ID no longer exists are dropped, and current
        ''' fields missing from the save keep their state.
        ''' </summary>
        Private Shared Sub MergeSavedData(ByVal strVersion As String)
            Try
                ' Get saved datset
                Dim savedImportColumnFieldsInfo As ImportColumnFieldsInfo = GetSavedImportColumnFieldsInfo(strVersion)
                ' If valid data was recovered, replace existing data
                If savedImportColumnFieldsInfo IsNot Nothing Then
                    ' firstTime is True when the saved copy was written before RanBefore had been
                    ' set.
                    Dim firstTime As Boolean = (savedImportColumnFieldsInfo.RanBefore = False)
                    ' Create dictionaries for easy lookup
                    Dim permanentsDic As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.PermanentFieldDefsDic
                    Dim optionalsDic As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.AdditionalFieldDefsDic
                    ' Merge saved datasets
                    Dim savedFieldDefs As ImportColumnFieldDef() = savedImportColumnFieldsInfo.SavedFieldDefs
                    ' Storing the saved list on the global instance is what makes Initialize skip
                    ' the default order.
                    GlobalImportColumnFieldsInfo.SavedFieldDefs = savedImportColumnFieldsInfo.SavedFieldDefs
                    If savedFieldDefs IsNot Nothing Then
                        For Each fdef As ImportColumnFieldDef In savedFieldDefs
                            Dim fieldId As String = fdef.FieldID
                            If fdef.IsAdditionalField Then
                                If optionalsDic.ContainsKey(fieldId) Then
                                    MergeSearchFieldDefs(fdef, optionalsDic(fieldId))
                                End If
                            Else
                                If permanentsDic.ContainsKey(fieldId) Then
                                    MergeSearchFieldDefs(fdef, permanentsDic(fieldId))
                                    ' Show any permanent field for the first time running of this application
                                    If firstTime Then
                                        ' On the first run, every permanent field found in the
                                        ' save is forced visible.
                                        permanentsDic(fieldId).IsDisplayed = True
                                    End If
                                End If
                            End If
                        Next
                    End If
                    savedFieldDefs = savedImportColumnFieldsInfo.AdditionalFieldDefs
                    ' Set flag to indicate that this has been run before
                    GlobalImportColumnFieldsInfo.RanBefore = True
                End If
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' IsEnabled is copied before IsDisplayed because the IsDisplayed setter drops the flag for
        ''' a disabled field. The reverse order would lose the saved display flag of a field being
        ''' re-enabled.
        ''' </summary>
        Private Shared Sub MergeSearchFieldDefs(ByVal fromObj As ImportColumnFieldDef, ByRef toObj As ImportColumnFieldDef)
            ' Merges the specified information from fromObj and toObj
            Try
                With toObj
                    .DisplayIdx = fromObj.DisplayIdx
                    .IsEnabled = fromObj.IsEnabled
                    .IsDisplayed = fromObj.IsDisplayed
                End With
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Fetches the saved settings for strVersion from the server, writes them to a temporary
        ''' .sfi file, deserializes that file and deletes it. Gives Nothing when the server returns
        ''' nothing or the file cannot be created. Version 001 uses the import names and 002 the
        ''' update names. Any other version keeps the previous SaveName and sends an empty option
        ''' with a count of 0.
        ''' </summary>
        Private Shared Function GetSavedImportColumnFieldsInfo(ByVal strVersion As String) As ImportColumnFieldsInfo

            Dim savedImportColumnFieldsInfo As ImportColumnFieldsInfo = Nothing
            Dim strOption As String = ""
            Dim bytCount As Integer = 0
            Select Case strVersion
                Case "001"
                    ' SaveName is shared, so this choice also sets the file that Serialize and
                    ' SaveImportColumnFieldsInfo use afterwards.
                    SaveName = "FASImportColumnFieldsInfo"
                    strOption = "SEARCHFLD"
                    ' The byte count recorded at the last save is sent with the request.
                    bytCount = CInt(SettingsImportFieldsInfoSavedBytesCount)
                Case "002"
                    SaveName = "FASUpdateColumnFieldsInfo"
                    strOption = "UPDATEFLD"
                    bytCount = CInt(SettingsUpdateFieldsInfoSavedBytesCount)
            End Select
            Dim str As String = (New SerializedObjectSaver(_MySocketProxy)).RetrieveSerializedObject(strOption, bytCount)
            If String.IsNullOrEmpty(str) Then
                Return savedImportColumnFieldsInfo
            End If
            ' Deserialize object from disk
            SerializationFolder = TELTANORGlobal.TELTANORPathDataQCCUser & "\Data\"
            Dim theFileName As String = SerializationFolder & SaveName & ".sfi"
            ' Create Bytes To Write To Serialization File
            Dim ss As FileStream
            Try
                ss = New FileStream(theFileName, FileMode.Create)
            Catch ex As Exception
                Return savedImportColumnFieldsInfo
            End Try
            Dim strBytes() As Byte = System.Text.Encoding.GetEncoding(28591).GetBytes(str)
            ' Write from our Byte Array
            Try
                ss.Write(strBytes, 0, strBytes.Length)
            Catch ex As Exception

            End Try
            Try
                File.Decrypt(theFileName)
            Catch ex As Exception
            Finally
                ss.Close()
            End Try
            ' Open FileStream To Specified Serialization File
            savedImportColumnFieldsInfo = Deserialize()
            Try
                ' The temporary copy is removed after reading, so the local file exists only while
                ' these steps run.
                File.Delete(theFileName)
            Catch ex As Exception

            End Try
            Return savedImportColumnFieldsInfo
        End Function

        ''' <summary>
        ''' Looks up the permanent fields first, so a permanent ID hides an additional field with
        ''' the same ID. Gives Nothing when neither list has it.
        ''' </summary>
        Private Function GetSeachFieldDefFromFieldID(ByVal fieldID As String) As ImportColumnFieldDef
            Dim fdef As ImportColumnFieldDef = Nothing

            Try
                ' First check the permanent fields
                Dim permanentDict As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.PermanentFieldDefsDic
                If permanentDict.ContainsKey(fieldID) Then
                    fdef = permanentDict(fieldID)
                Else
                    ' Then check the additional fields
                    Dim additionalDict As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.AdditionalFieldDefsDic
                    If additionalDict.ContainsKey(fieldID) Then
                        fdef = additionalDict(fieldID)
                    End If
                End If
            Catch ex As Exception

            End Try
            Return fdef
        End Function

        ''' <summary>
        ''' Single-ID form of the overload below.
        ''' </summary>
        Public Function EnableDisableField(ByVal fieldID As String, ByVal enable As Boolean) As Boolean
            Dim bRet As Boolean = False
            Try
                Dim fieldIDs As String() = {fieldID}
                bRet = EnableDisableField(fieldIDs, enable)
            Catch ex As Exception

            End Try
            Return bRet
        End Function

        ''' <summary>
        ''' Changes only additional fields, and IDs that are unknown or permanent are skipped. Each
        ''' changed field gets both IsEnabled and IsDisplayed equal to enable, and RefreshNeeded
        ''' fires once after the loop. Returns False for a Nothing array or an exception and True
        ''' otherwise, even when nothing changed.
        ''' </summary>
        Public Function EnableDisableField(ByVal fieldIDs As String(), ByVal enable As Boolean) As Boolean
            Dim bRet As Boolean = False
            Try
                If fieldIDs Is Nothing Then Return bRet
                Dim isChanged As Boolean = False
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    Dim optionalsDic As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.AdditionalFieldDefsDic
                    For Each fieldID As String In fieldIDs
                        If optionalsDic.ContainsKey(fieldID) Then
                            Dim optFDef As ImportColumnFieldDef = optionalsDic(fieldID)
                            If optFDef.IsEnabled <> enable Then
                                optFDef.IsEnabled = enable
                                optFDef.IsDisplayed = enable
                                If enable Then
                                    ' The count is read after the change, so the field goes last:
                                    ' with four fields enabled before, the count is 5 and its
                                    ' DisplayIdx becomes 4.
                                    optFDef.DisplayIdx = GlobalImportColumnFieldsInfo.EnabledFieldsCount - 1
                                Else
                                    ' Likewise, this count is read after the field has joined the
                                    ' unused list, giving it the last index there.
                                    optFDef.DisplayIdx = GlobalImportColumnFieldsInfo.UnusedFieldsCount - 1
                                End If
                                isChanged = True
                                optFDef = Nothing
                            End If
                        End If
                    Next
                End If
                If isChanged Then
                    RaiseEvent RefreshNeeded(Me, EventArgs.Empty)
                    IsDirty = True
                End If
                bRet = True
            Catch ex As Exception

            End Try
            Return bRet
        End Function

        ''' <summary>
        ''' Works like EnableDisableField over every additional field. Because the enabled count
        ''' grows with each field enabled in turn, each one takes the next last index.
        ''' </summary>
        Public Function EnableDisableAllFields(ByVal enable As Boolean) As Boolean
            Dim bRet As Boolean = False
            Try
                Dim isChanged As Boolean = False
                If GlobalImportColumnFieldsInfo.AdditionalFieldDefs IsNot Nothing Then
                    Dim optionalsDic As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.AdditionalFieldDefsDic
                    For Each kvp As KeyValuePair(Of String, ImportColumnFieldDef) In optionalsDic
                        Dim optFDef As ImportColumnFieldDef = kvp.Value
                        If optFDef.IsEnabled <> enable Then
                            optFDef.IsEnabled = enable
                            optFDef.IsDisplayed = enable
                            If enable Then
                                optFDef.DisplayIdx = GlobalImportColumnFieldsInfo.EnabledFieldsCount - 1
                            Else
                                optFDef.DisplayIdx = GlobalImportColumnFieldsInfo.UnusedFieldsCount - 1
                            End If
                            isChanged = True
                            optFDef = Nothing
                        End If
                    Next
                End If
                If isChanged Then
                    RaiseEvent RefreshNeeded(Me, EventArgs.Empty)
                    IsDirty = True
                End If
                bRet = True
            Catch ex As Exception

            End Try
            Return bRet
        End Function

        ''' <summary>
        ''' Moves an enabled or required field one step, or to an end, by rewriting DisplayIdx
        ''' values. Returns the new position in the sorted enabled list, or -1 when the move is
        ''' refused or the field is not found. Positions 0 and 1 never move, and 002 and 095 may
        ''' only go to the top.
        ''' </summary>
        Public Function ReorderItem(ByVal fieldID As String, ByVal direction As ReorderDirection) As Integer
            Dim intRet As Integer = -1
            If String.IsNullOrEmpty(fieldID) Then
                Return intRet
            End If
            If (fieldID = "002" OrElse fieldID = "095") AndAlso Not direction = ReorderDirection.MoveTopOrFirst Then
                Return intRet
            End If
            Try
                ' Get the field def object for the field ID
                Dim optionalsDic As Dictionary(Of String, ImportColumnFieldDef) = GlobalImportColumnFieldsInfo.EnabledFieldDefsDic
                If optionalsDic.ContainsKey(fieldID) Then
                    Dim optFDef As ImportColumnFieldDef = optionalsDic(fieldID)
                    ' Position in the sorted list, which EnabledFieldDefs rebuilds on each access.
                    ' The steps below treat DisplayIdx values as equal to these positions.
                    Dim curIdx As Integer = Array.IndexOf(GlobalImportColumnFieldsInfo.EnabledFieldDefs, optFDef)
                    If curIdx <= 1 Then Return intRet
                    ' This is an enabled field, find out which index it should go to
                    Dim newIdx As Integer = 0
                    Dim highestIdx As Integer = GlobalImportColumnFieldsInfo.EnabledFieldDefs.Length - 1
                    Select Case direction
                        Case ReorderDirection.MoveTopOrFirst
                            ' Other fields go to position 3, below the first three, while 002 and
                            ' 095 go to position 1.
                            newIdx = 3
                            If fieldID = "095" OrElse fieldID = "002" Then newIdx = 1
                            If curIdx = newIdx Then Return intRet
                            ' temp_Enabled holds the curIdx fields ahead of the moved one, and
                            ' each with DisplayIdx above 0 moves down by one to open the slot.
                            ' Example: Status 0, A 1, B 2, 002 3 become A 2, B 3, 002 1, so the
                            ' order is Status, 002, A, B.
                            Dim temp_Enabled(curIdx - 1) As ImportColumnFieldDef
                            Array.Copy(GlobalImportColumnFieldsInfo.EnabledFieldDefs, temp_Enabled, curIdx)
                            For Each enField As ImportColumnFieldDef In temp_Enabled
                                If enField.DisplayIdx > 0 Then enField.DisplayIdx += 1
                            Next
                            optFDef.DisplayIdx = newIdx
                        Case ReorderDirection.MoveUpOrPrevious
                            ' A field cannot rise into the first three positions.
                            If curIdx <= 3 Then Return intRet
                            newIdx = curIdx - 1
                            ' Swaps with the neighbour: moving up from position 5, the field at 4
                            ' takes 5 and this one takes 4.
                            GlobalImportColumnFieldsInfo.EnabledFieldDefs(newIdx).DisplayIdx = curIdx
                            optFDef.DisplayIdx = newIdx
                        Case ReorderDirection.MoveDownOrNext
                            ' The last field cannot move down.
                            If curIdx >= highestIdx Then Return intRet
                            newIdx = curIdx + 1
                            GlobalImportColumnFieldsInfo.EnabledFieldDefs(newIdx).DisplayIdx = curIdx
                            optFDef.DisplayIdx = newIdx
                        Case ReorderDirection.MoveBottomOrLast
                            newIdx = GlobalImportColumnFieldsInfo.EnabledFieldDefs.Length - 1
                            If curIdx = newIdx Then Return intRet
                            ' Holds the fields after the moved one. With 6 fields and curIdx 2 it
                            ' has 3 slots, for indices 3 to 5, whose DisplayIdx values drop by one
                            ' to 2 to 4 while the moved field takes 5.
                            Dim temp_Enabled(newIdx - (curIdx + 1)) As ImportColumnFieldDef
                            Array.Copy(GlobalImportColumnFieldsInfo.EnabledFieldDefs, curIdx + 1, temp_Enabled, 0, newIdx - curIdx)
                            For Each enField As ImportColumnFieldDef In temp_Enabled
                                enField.DisplayIdx -= 1
                            Next
                            optFDef.DisplayIdx = newIdx
                    End Select
                    ' Notify listeners of the change
                    RaiseEvent RefreshNeeded(Me, EventArgs.Empty)
                    ' Set the state to dirty
                    IsDirty = True
                    intRet = newIdx
                End If
            Catch ex As Exception

            End Try
            Return intRet
        End Function

        ' ******************************************************************************
        '  SaveImportColumnFieldsInfo
        ' ******************************************************************************
        Public Shared Sub SaveImportColumnFieldsInfo(_FormMode As frmFASImport.ImportMode)
            ' Stores the sorted enabled list as SavedFieldDefs and serializes the global instance
            ' to a temporary file. It then reads the file back, records its length in the setting
            ' for _FormMode, sends the bytes as a string to the server under that mode's option,
            ' and deletes the file. The file name comes from the shared SaveName, set by the last
            ' GetSavedImportColumnFieldsInfo call, not from _FormMode.
            Try
                ' Save a copy locally
                With ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo
                    ' The saved list includes the permanent and required fields as well as the
                    ' enabled ones.
                    .SavedFieldDefs = .EnabledFieldDefs()
                End With
                Serialize()
                ' Save a copy on the server
                Dim ss As FileStream = Nothing
                Dim strBit As String = Nothing
                SerializationFolder = TELTANORGlobal.TELTANORPathDataQCCUser & "\Data\"
                Dim theFileName As String = SerializationFolder & SaveName & ".sfi"
                ' Open FileStream To Specified Serialization File
                Try
                    ss = New FileStream(theFileName, FileMode.Open, FileAccess.Read)
                Catch ex As Exception
                    ' Without the file, nothing is sent to the server.
                    Return
                End Try
                ' Create Bytes To Write To Serialization File
                Dim fByte(CInt(ss.Length - 1)) As Byte
                ' Read the file into the byte array
                ss.Read(fByte, 0, CInt(ss.Length))
                Select Case _FormMode
                    Case frmFASImport.ImportMode.Format001Mode
                        ' GetSavedImportColumnFieldsInfo later passes this recorded length to the
                        ' server as bytCount.
                        SettingsImportFieldsInfoSavedBytesCount = fByte.Length.ToString
                    Case frmFASImport.ImportMode.Format002Mode
                        SettingsUpdateFieldsInfoSavedBytesCount = fByte.Length.ToString
                End Select
                strBit = ByteArrayToString(fByte)
                Try
                    ss.Close()
                    File.Delete(theFileName)
                Catch ex As Exception
                End Try
                Dim strOption As String = ""
                Select Case _FormMode
                    Case frmFASImport.ImportMode.Format001Mode
                        strOption = "SEARCHFLD"
                    Case frmFASImport.ImportMode.Format002Mode
                        strOption = "UPDATEFLD"
                End Select
                Dim cso As SerializedObjectSaver = New SerializedObjectSaver(_MySocketProxy)
                cso.SaveSerializedObject(strOption, strBit)
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Rebuilds the default order, ignoring saved choices, and marks the state dirty so the
        ''' change can be saved.
        ''' </summary>
        Public Sub Reset()
            Try
                Initialize(True, _VersionNumber)
                ' Notify listeners of the change
                RaiseEvent RefreshNeeded(Me, EventArgs.Empty)
                ' Set the state to dirty
                IsDirty = True
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Reloads the saved choices from the server and marks the state clean.
        ''' </summary>
        Public Sub ResetToLastSaved()
            Try
                ' Retrieve saved settings
                Initialize(False, _VersionNumber)
                ' Notify listeners of the change
                RaiseEvent RefreshNeeded(Me, EventArgs.Empty)
                ' Set the state to clean
                IsDirty = False
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' The IsDirty setter is private, so this method and ClearDirtyFlag are the public way to
        ''' change the flag.
        ''' </summary>
        Public Sub SetDirtyFlag()
            Try
                IsDirty = True
            Catch ex As Exception

            End Try
        End Sub

        Public Sub ClearDirtyFlag()
            Try
                IsDirty = False
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' The snapshot deep-copies only the field definitions. Version, text and membership
        ''' records, the error state and RanBefore are not copied.
        ''' </summary>
        Public Sub CloneCurrentSettings()
            Try
                _clonedImportColumnFieldsInfo = CType(GlobalImportColumnFieldsInfo.Clone(), ImportColumnFieldsInfo)
            Catch ex As Exception

            End Try
        End Sub

        Public Sub RestoreCurrentClone()
            Try
                ' Restores a copy of the snapshot, so the same snapshot can be restored again
                ' later. The restored global instance carries no version, text or membership
                ' records.
                ImportColumnFieldsInfo.GlobalImportColumnFieldsInfo = CType(_clonedImportColumnFieldsInfo.Clone(), ImportColumnFieldsInfo)
                RaiseEvent RefreshNeeded(Me, EventArgs.Empty)
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Joins ImportColumnFieldDef.ToString for every enabled field in display order, giving a
        ''' compact string of the column setup.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sret As New StringBuilder()
            Try
                For Each fdef As ImportColumnFieldDef In GlobalImportColumnFieldsInfo.EnabledFieldDefs
                    sret.Append(fdef.ToString())
                Next
            Catch ex As Exception

            End Try
            Return sret.ToString()
        End Function

        ' ******************************************************************************
        '  GetImportColumnAdditionalFieldsInfo
        ' ******************************************************************************
        Private Shared _IsProcessing As Boolean
        ''' <summary>
        ''' Result slot shared by the request method and its callbacks, with _IsProcessing as the
        ''' busy flag.
        ''' </summary>
        Private Shared _getImportColumnAdditionalFieldsInfoResult As ImportColumnFieldsInfo

        ''' <summary>
        ''' Sends one request and waits for the reply by pumping Windows messages until a callback
        ''' clears _IsProcessing. The first loop waits out any request already in progress. Returns
        ''' the parsed result, or Nothing after a timeout or when no records arrived, and other UI
        ''' code can run during both waits.
        ''' </summary>
        Private Shared Function GetImportColumnAdditionalFieldsInfo() As ImportColumnFieldsInfo

            While _IsProcessing
                Application.DoEvents()
            End While
            Dim strBuff As String = String.Empty
            ' Records are cached in _SCB so the handler can read them all at once through
            ' _SCB.Records.
            _SCB.Caching = MySocketCallBack.CACHING_MODE.CACHE_RECORDS

            ' Reset record pointer to 0
            _SCB.ResetRecords()

            ' Establish "events"
            AddHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetImportColumnAdditionalFieldsInfo
            AddHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout

            _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("QFAS", "FAFADI", "GENERAL")
            Dim sci As New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, "10", "01", "00", "N", strBuff)

            ' The flag is raised and the result cleared before sending, so a reply that arrives
            ' during SendCommand still ends the wait and is not wiped afterwards.
            _IsProcessing = True
            _getImportColumnAdditionalFieldsInfoResult = Nothing
            With _MySocketProxy
                .CommandInfo = sci
                .SendCommand(.TaskInfo, .CommandInfo)
            End With

            ' Wait for this process to finish
            While _IsProcessing
                Application.DoEvents()
            End While

            Try
                ' After a timeout the handlers are already gone, and removing them again has no
                ' effect.
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetImportColumnAdditionalFieldsInfo
                RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
            Catch ex As Exception

            End Try
            Return _getImportColumnAdditionalFieldsInfoResult
        End Function

        ''' <summary>
        ''' Handles only command 10 with option 01. Status 03 parses the cached records unless the
        ''' first one is Nothing, and status 04 records the trimmed error text. Any status under
        ''' this option, 01 and 02 included, then clears _IsProcessing and ends the wait.
        ''' </summary>
        Private Shared Sub ProcessGetImportColumnAdditionalFieldsInfo(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
            Dim strData() As String = Nothing
            Select Case MH.strCmd
                Case "10"
                    Select Case MH.strOption
                        Case "01"
                            Select Case MH.strStatus
                                Case "01"       ' In Progress
                                Case "02"       ' Requery
                                Case "03"
                                    ' Make a local reference to each piece of data
                                    strData = _SCB.Records
                                    ' Parse the server response
                                    If strData(LBound(strData)) Is Nothing Then Exit Select
                                    ' The record size used to split the buffers comes from the
                                    ' message header.
                                    _getImportColumnAdditionalFieldsInfoResult = ParseServerResponse(errOccurred:=False, errDesc:=String.Empty, str:=strData, intRecSize:=CInt(MH.strRec_Size))
                                Case "04"       ' Error
                                    Try
                                        _getImportColumnAdditionalFieldsInfoResult = ParseServerResponse(errOccurred:=True, errDesc:=Trim(strInfo), str:=strData, intRecSize:=CInt(MH.strRec_Size))
                                    Catch ex As Exception

                                    End Try
                            End Select
                            _IsProcessing = False
                    End Select
            End Select
        End Sub

        ''' <summary>
        ''' Removes both handlers so a late reply no longer reaches this class, ends the wait with
        ''' the result still Nothing, and closes the progress display.
        ''' </summary>
        Private Shared Sub HandleTimeout(ByVal sender As Object)
            ' Remove database event handlers
            remDatabaseEventHandles()
            _IsProcessing = False
            Try
                TELTANORGlobal.CloseProgress()
            Catch ex As Exception

            End Try
        End Sub

        Private Shared Sub remDatabaseEventHandles()
            Try
                RemoveHandler _SCB.NotifyReceiveComplete, AddressOf ProcessGetImportColumnAdditionalFieldsInfo
            Catch ex As Exception

            End Try
            Try
                RemoveHandler _SCB.NotifyServerTimeout, AddressOf HandleTimeout
            Catch ex As Exception

            End Try
        End Sub

        ''' <summary>
        ''' Deep-copies the permanent, additional and saved field definition arrays into a new
        ''' instance. PermanentFieldsCount and AdditionalFieldsCount read the global instance, so
        ''' the copies are sized from its arrays rather than from Me's.
        ''' </summary>
        Private Function Clone() As Object Implements System.ICloneable.Clone
            Dim clonedInfo As New ImportColumnFieldsInfo()
            Try
                ' Clone all the permanent field definitions
                Dim importSrchFieldDefs(Me.PermanentFieldsCount - 1) As ImportColumnFieldDef
                For i As Integer = 0 To Me.PermanentFieldsCount - 1
                    importSrchFieldDefs(i) = CType(Me.PermanentFieldDefs(i).Clone(), ImportColumnFieldDef)
                Next
                clonedInfo.PermanentFieldDefs = importSrchFieldDefs

                ' Clone all the additional import field definitions
                If Me.AdditionalFieldDefs IsNot Nothing Then
                    Dim addtlSrchFieldDefs(Me.AdditionalFieldsCount - 1) As ImportColumnFieldDef
                    For i As Integer = 0 To Me.AdditionalFieldsCount - 1
                        addtlSrchFieldDefs(i) = CType(Me.AdditionalFieldDefs(i).Clone(), ImportColumnFieldDef)
                    Next
                    clonedInfo.AdditionalFieldDefs = addtlSrchFieldDefs
                End If

                ' Clone all the saved import field definitions
                If Me.SavedFieldDefs IsNot Nothing Then
                    Dim savedSearchEnFieldDefs(Me.SavedFieldDefs.Length - 1) As ImportColumnFieldDef
                    For i As Integer = 0 To Me.SavedFieldDefs.Length - 1
                        savedSearchEnFieldDefs(i) = CType(Me.SavedFieldDefs(i).Clone(), ImportColumnFieldDef)
                    Next
                    clonedInfo.SavedFieldDefs = savedSearchEnFieldDefs
                End If
            Catch ex As Exception

            End Try
            Return clonedInfo
        End Function
    End Class

End Class
