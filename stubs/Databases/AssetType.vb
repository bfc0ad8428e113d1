' Stand-in for the vendor framework's asset-type master record, read like the other master files
' (MasterFiles.vb) from the data folder.
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.Databases.FASSET

    ''' <summary>assettype.txt: district 2, asset type 4, name 40.</summary>
    Partial Public Class ASSET_TYPE
        Implements IMasterfileRetriever
        Public Property DiNo As String = ""
        Public Property Code As String = ""
        Public Property Name As String = ""
        Public ReadOnly Property MasterFileName As String Implements IMasterfileRetriever.MasterFileName
            Get
                Return "assettype.txt"
            End Get
        End Property
        Public ReadOnly Property MasterKey As String Implements IMasterfileRetriever.MasterKey
            Get
                Return DiNo & Code
            End Get
        End Property
        Public Sub FromRecord(ByVal record As String) Implements IMasterfileRetriever.FromRecord
            DiNo = Field(record, 0, 2) : Code = Field(record, 2, 4) : Name = Field(record, 6, 40)
        End Sub
    End Class

End Namespace
