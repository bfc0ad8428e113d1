Imports TELTANORSystem.Databases.FASSET

''' <summary>Asset type pick list of the FAI screens: ten slots of 4-character codes (see frmCodeSel).</summary>
Friend Class frmTypeSel
    Inherits frmCodeSel

    Public Sub New()
        MyBase.New("Asset Type Selection", "Type", 4, Function() _FASSETAssetTypeDictionary.Values.Cast(Of ASSET_TYPE).Select(Function(r) {r.DiNo, r.Code, r.Name}))
    End Sub

End Class
