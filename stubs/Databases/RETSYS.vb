' Stand-in for the vendor framework's retirement records (RETSYS): the member master record
' D_RET_MASTER and the monthly transmittal control record M_TRANS_CTL, as the fixed-width text
' that the HRE/HRCART requests carry (retmaster.txt and mtransctl.txt in the data folder).
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.Databases.RETSYS

    ''' <summary>retmaster.txt: district 3, SSN 9, status 2 (the key), name 30.</summary>
    Public Class D_RET_MASTER
        Public Const Size As Integer = 44
        Public Property RmDistrict As String = ""
        Public Property RmSsn As String = ""
        Public Property RmStatus As String = ""
        Public Property RmName As String = ""

        ''' <summary>A blank record; the argument only selects this constructor.</summary>
        Public Sub New(ByVal dummy As String)
        End Sub

        Public Shared Function GetSize(ByVal dataType As String) As Integer
            Return Size
        End Function

        Public Function AsString(ByVal dataType As String) As String
            Return GetFixedLengthString(RmDistrict, 3, "0"c, False) & GetFixedLengthString(RmSsn, 9, " "c, True) &
                GetFixedLengthString(RmStatus, 2, " "c, True) & GetFixedLengthString(RmName, 30, " "c, True)
        End Function

        Public Shared Function FromString(ByVal record As String, ByVal dataType As String) As D_RET_MASTER
            Return New D_RET_MASTER("") With {.RmDistrict = Field(record, 0, 3), .RmSsn = Field(record, 3, 9),
                .RmStatus = Field(record, 12, 2), .RmName = Field(record, 14, 30)}
        End Function
    End Class

    ''' <summary>mtransctl.txt: retirement system 2, year 4, month 2 (the key), status 1.</summary>
    Public Class M_TRANS_CTL
        Public Const Size As Integer = 9
        Public Property MtcRetSystem As String = ""
        Public Property MtcRepYear As String = ""
        Public Property MtcRepMonth As String = ""
        Public Property MtcStatus As String = ""

        Public Sub New()
        End Sub

        ''' <summary>A blank record; the argument only selects this constructor.</summary>
        Public Sub New(ByVal dummy As String)
        End Sub

        Public Shared Function FromString(ByVal record As String, ByVal dataType As String) As M_TRANS_CTL
            Return New M_TRANS_CTL With {.MtcRetSystem = Field(record, 0, 2), .MtcRepYear = Field(record, 2, 4),
                .MtcRepMonth = Field(record, 6, 2), .MtcStatus = Field(record, 8, 1)}
        End Function
    End Class

End Namespace
