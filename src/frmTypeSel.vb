Imports TELTANORSystem.Databases.FASSET

''' <summary>Asset type pick list of the FAI screens: ten slots of 4-character codes (see frmCodeSel).</summary>
Friend Class frmTypeSel
    Inherits frmCodeSel

    Public Sub New()
        MyBase.New("Asset Type Selection", "Type", 4)
    End Sub

    Protected Overrides Function ReadCodes() As List(Of String())
        Dim codes As New List(Of String())
        For Each r As ASSET_TYPE In _FASSETAssetTypeDictionary.Values
            codes.Add(New String() {r.DiNo, r.Code, r.Name})
        Next
        Return codes
    End Function

End Class
