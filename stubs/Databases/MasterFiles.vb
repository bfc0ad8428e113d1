' Stand-in for the vendor framework's master-file records and their retrieval. Each master file
' is a plain fixed-width text file in the data folder, one record a line; MasterFileUtilities
' reads one into a dictionary keyed by the record's key.
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.TELTANORNetBase

    Public Interface IMasterfileRetriever
        ''' <summary>The data file that holds this master file.</summary>
        ReadOnly Property MasterFileName As String
        ReadOnly Property MasterKey As String
        Sub FromRecord(ByVal record As String)
    End Interface

    Public Module MasterFileUtilities

        ''' <summary>Every record of T's master file, keyed by the record's key.</summary>
        Public Function RetrieveMasterFile(Of T As {IMasterfileRetriever, New})() As Dictionary(Of String, IMasterfileRetriever)
            Dim result As New Dictionary(Of String, IMasterfileRetriever)
            Dim fileName As String = New T().MasterFileName
            For Each line As String In AppServer.ReadLines(fileName)
                Dim rec As IMasterfileRetriever = New T()
                rec.FromRecord(line)
                result(rec.MasterKey) = rec
            Next
            Return result
        End Function

        ''' <summary>Characters start..start+length-1 (0-based) of a record, trimmed at the end.</summary>
        Public Function Field(ByVal record As String, ByVal start As Integer, ByVal length As Integer) As String
            If record Is Nothing OrElse record.Length <= start Then Return ""
            Return record.Substring(start, Math.Min(length, record.Length - start)).TrimEnd()
        End Function

    End Module

End Namespace

Namespace TELTANORSystem.Databases.FASSET

    ''' <summary>site.txt: district 2, site 4, name 40.</summary>
    Partial Public Class SITE
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property No As String = ""
        Public Property Name As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "site.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & No
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : No = Field(record, 2, 4) : Name = Field(record, 6, 40)
        End Sub
    End Class

    ''' <summary>category.txt: district 2, category 4, name 40.</summary>
    Partial Public Class CATEGORY
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property No As String = ""
        Public Property Name As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "category.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & No
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : No = Field(record, 2, 4) : Name = Field(record, 6, 40)
        End Sub
    End Class

    ''' <summary>building.txt: district 2, building 8, name 40.</summary>
    Partial Public Class M_BUILDING
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property BuBldg As String = ""
        Public Property BuName As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "building.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & BuBldg
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : BuBldg = Field(record, 2, 8) : BuName = Field(record, 10, 40)
        End Sub
    End Class

    ''' <summary>room.txt: district 2, room 8, name 40.</summary>
    Partial Public Class M_ROOM
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property RmRoom As String = ""
        Public Property RmName As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "room.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & RmRoom
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : RmRoom = Field(record, 2, 8) : RmName = Field(record, 10, 40)
        End Sub
    End Class

    ''' <summary>invset.txt: district 2, inventory set 6, description 40.</summary>
    Partial Public Class M_INV_SET
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property InvSet As String = ""
        Public Property InvSetDesc As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "invset.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & InvSet
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : InvSet = Field(record, 2, 6) : InvSetDesc = Field(record, 8, 40)
        End Sub
    End Class

    ''' <summary>dispreason.txt: district 2, code 6, name 40.</summary>
    Partial Public Class DISP_REASON
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property Code As String = ""
        Public Property Name As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "dispreason.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & Code
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : Code = Field(record, 2, 6) : Name = Field(record, 8, 40)
        End Sub
    End Class

End Namespace

Namespace TELTANORSystem.Databases.GLDSYS

    ''' <summary>fieldmaster.txt: field id 2, mnemonic 2, short name 10, name 30, balance-sheet flag 1 (Y/N).</summary>
    Partial Public Class M_FIELD_MASTER
        Implements IMasterfileRetriever
        Public Property FieldId As String = ""
        Public Property FieldMnemonic As String = ""
        Public Property FieldNameShort As String = ""
        Public Property FieldName As String = ""
        Public Property BalSheet As Boolean
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "fieldmaster.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return FieldId
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            FieldId = Field(record, 0, 2) : FieldMnemonic = Field(record, 2, 2) : FieldNameShort = Field(record, 4, 10) : FieldName = Field(record, 14, 30) : BalSheet = Field(record, 44, 1) = "Y"
        End Sub
    End Class

    ''' <summary>district.txt: district 2, year 2, name 40.</summary>
    Partial Public Structure DISTRICT
        Implements IMasterfileRetriever
        Public Property DiNo As String
        Public Property DiYear As String
        Public Property DiName As String
        Public Sub New(ByVal record As String)
            If record IsNot Nothing Then FromRecord(record)
        End Sub
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "district.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & DiYear
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : DiYear = Field(record, 2, 2) : DiName = Field(record, 4, 40)
            ReadAccountLayout(record)
        End Sub
    End Structure

End Namespace
