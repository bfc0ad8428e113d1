' Stand-in for the vendor framework's district record: the Name that the import form reads.
Namespace TELTANORSystem.Databases.GLDSYS
    Partial Public Structure DISTRICT
        Public ReadOnly Property Name As String
            Get
                Return DiName
            End Get
        End Property
    End Structure
End Namespace
