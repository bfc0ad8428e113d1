Imports TELTANORSystem.Databases.FASSET

''' <summary>Building pick list of the FAI screens: ten slots of 8-character codes (see frmCodeSel).</summary>
Friend Class frmBldgSel
    Inherits frmCodeSel

    Public Sub New()
        MyBase.New("Building Selection", "Building", 8, Function() _FASSETBuildingDictionary.Values.Cast(Of M_BUILDING).Select(Function(r) {r.DiNo, r.BuBldg, r.BuName}))
    End Sub

End Class
