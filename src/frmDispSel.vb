Imports TELTANORSystem.Databases.FASSET

''' <summary>Disposition reason pick list of the FAI screens: ten slots of 6-character codes (see frmCodeSel).</summary>
Friend Class frmDispSel
    Inherits frmCodeSel

    Public Sub New()
        MyBase.New("Disposition Selection", "Disposition", 6, Function() _FASSETDispReasonDictionary.Values.Cast(Of DISP_REASON).Select(Function(r) {r.DiNo, r.Code, r.Name}))
    End Sub

End Class
