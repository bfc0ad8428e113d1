Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.GLDSYS

''' <summary>
''' The program's shared state: the main form's modes, the master files loaded at start, and the
''' helpers that the screens call unqualified or through modGlobal.
''' </summary>
Public Module modGlobal

    Public Enum Program_Modes
        Inspect
        ChangeRecord
        Add
    End Enum

    ''' <summary>In development mode, list the inventory sets and categories of every district.</summary>
    Public __AllInvSets As Boolean = False
    Public __AllCats As Boolean = False

    Public _FASSETSiteDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _FASSETCategoryDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _FASSETBuildingDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _FASSETRoomDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _FASSETInvSetDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _FASSETDispReasonDictionary As Dictionary(Of String, IMasterfileRetriever)
    ''' <summary>The asset-type master file; frmTypeSel lists it.</summary>
    Public _FASSETAssetTypeDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _FieldMasterDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public _GLDSYSDistrictDictionary As Dictionary(Of String, IMasterfileRetriever)
    Public dctDistrict As Dictionary(Of String, IMasterfileRetriever)
    Public _dtM_Field_Master As DataTable
    Public CurrentDistRecord As DISTRICT

    ''' <summary>The district record of a district and fiscal year, or Nothing.</summary>
    Public Function GetGLDSYSDistrictObject(ByVal distNo As String, ByVal year As String) As DISTRICT?
        Dim key As String = distNo & year
        If _GLDSYSDistrictDictionary IsNot Nothing AndAlso _GLDSYSDistrictDictionary.ContainsKey(key) Then
            Return CType(_GLDSYSDistrictDictionary(key), DISTRICT)
        End If
        Return Nothing
    End Function

    ''' <summary>"Y" is True and "N" False; anything else gives the default.</summary>
    Public Function HPYesNoToBoolean(ByVal flag As String, Optional ByVal defaultValue As Boolean = False) As Boolean
        Select Case Trim(If(flag, "")).ToUpper()
            Case "Y"
                Return True
            Case "N"
                Return False
            Case Else
                Return defaultValue
        End Select
    End Function

    ''' <summary>Cuts every buffer into records of recordLength characters.</summary>
    Public Function SplitRecords(ByVal buffers() As String, ByVal recordLength As Integer) As String()
        Dim records As New List(Of String)
        If buffers Is Nothing Then Return Nothing
        For Each buffer As String In buffers
            If buffer Is Nothing Then Continue For
            For pos As Integer = 0 To buffer.Length - recordLength Step recordLength
                records.Add(buffer.Substring(pos, recordLength))
            Next
        Next
        Return If(records.Count = 0, Nothing, records.ToArray())
    End Function

    ''' <summary>Cuts a string into pieces of at most size characters; Nothing for Nothing.</summary>
    Public Function SplitStringIntoFixedSizeStringArray(ByVal theString As String, ByVal size As Integer) As String()
        If theString Is Nothing Then Return Nothing
        Dim pieces As New List(Of String)
        For pos As Integer = 0 To theString.Length - 1 Step size
            pieces.Add(theString.Substring(pos, Math.Min(size, theString.Length - pos)))
        Next
        Return pieces.ToArray()
    End Function

    ''' <summary>A two-digit year as four digits, as the framework reads it (ValidateAccount).</summary>
    Public Function getFullYear(ByVal year As String) As String
        Return CoreRoutines.getFullYear(year)
    End Function

    ''' <summary>A site number as the status strips show it: four digits when numeric, else the text trimmed.</summary>
    Public Function ProcessSiteNumber(ByVal site As String) As String
        site = Trim(If(site, ""))
        If site <> "" AndAlso IsNumeric(site) Then Return CInt(site).ToString("0000")
        Return site
    End Function

End Module
