Imports TELTANORSystem.Databases.FASSET

''' <summary>Building pick list of the FAI screens: ten slots of 8-character codes (see frmCodeSel).</summary>
Friend Class frmBldgSel
    Inherits frmCodeSel

    Public Sub New()
        MyBase.New("Building Selection", "Building", 8)
    End Sub

    Protected Overrides Function ReadCodes() As List(Of String())
        Dim codes As New List(Of String())
        For Each r As M_BUILDING In _FASSETBuildingDictionary.Values
            codes.Add(New String() {r.DiNo, r.BuBldg, r.BuName})
        Next
        Return codes
    End Function

End Class
